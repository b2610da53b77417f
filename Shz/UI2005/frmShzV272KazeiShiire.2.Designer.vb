Partial Public Class frmShzV272KazeiShiire
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''InitializeComponent の必要なサポート - コード エディターを使用して
    '''変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim lblKazeiShiireKingaku3_2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKazeiShiireKingaku2_2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKazeiShiire16Zeikomi_3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtKazeiShiireKaribarai
        '
        Me.txtKazeiShiireKaribarai.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKaribarai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai.TabIndex = 17
        Me.txtKazeiShiireKaribarai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai.Value = Nothing
        '
        'lblKazeiShiireKaribarai
        '
        Me.lblKazeiShiireKaribarai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai.Location = New System.Drawing.Point(6, 7)
        Me.lblKazeiShiireKaribarai.Name = "lblKazeiShiireKaribarai"
        Me.lblKazeiShiireKaribarai.Size = New System.Drawing.Size(98, 14)
        Me.lblKazeiShiireKaribarai.TabIndex = 537
        Me.lblKazeiShiireKaribarai.Text = "仮払消費税等"
        '
        'txtKazeiShiireKingaku8
        '
        Me.txtKazeiShiireKingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku8.Location = New System.Drawing.Point(608, 356)
        Me.txtKazeiShiireKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8.Name = "txtKazeiShiireKingaku8"
        Me.txtKazeiShiireKingaku8.ReadOnly = True
        Me.txtKazeiShiireKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiireKingaku8.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8.TabIndex = 7
        Me.txtKazeiShiireKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8.Value = Nothing
        '
        'txtKazeiShiireKingaku7
        '
        Me.txtKazeiShiireKingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku7.Location = New System.Drawing.Point(608, 307)
        Me.txtKazeiShiireKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7.Name = "txtKazeiShiireKingaku7"
        Me.txtKazeiShiireKingaku7.ReadOnly = True
        Me.txtKazeiShiireKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiireKingaku7.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7.TabIndex = 6
        Me.txtKazeiShiireKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7.Value = Nothing
        '
        'txtKazeiShiireKingaku5
        '
        Me.txtKazeiShiireKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku5.Location = New System.Drawing.Point(608, 208)
        Me.txtKazeiShiireKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku5.Name = "txtKazeiShiireKingaku5"
        Me.txtKazeiShiireKingaku5.ReadOnly = True
        Me.txtKazeiShiireKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiireKingaku5.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5.TabIndex = 4
        Me.txtKazeiShiireKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku5.Value = Nothing
        '
        'txtKazeiShiireKingaku4
        '
        Me.txtKazeiShiireKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku4.Location = New System.Drawing.Point(608, 159)
        Me.txtKazeiShiireKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku4.Name = "txtKazeiShiireKingaku4"
        Me.txtKazeiShiireKingaku4.ReadOnly = True
        Me.txtKazeiShiireKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiireKingaku4.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku4.TabIndex = 3
        Me.txtKazeiShiireKingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku4.Value = Nothing
        '
        'txtKazeiShiireKingaku2
        '
        Me.txtKazeiShiireKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2.Location = New System.Drawing.Point(608, 62)
        Me.txtKazeiShiireKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku2.Name = "txtKazeiShiireKingaku2"
        Me.txtKazeiShiireKingaku2.ReadOnly = True
        Me.txtKazeiShiireKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiireKingaku2.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2.TabIndex = 1
        Me.txtKazeiShiireKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku2.Value = Nothing
        '
        'txtKazeiShiireKingaku1
        '
        Me.txtKazeiShiireKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1.Location = New System.Drawing.Point(608, 12)
        Me.txtKazeiShiireKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku1.Name = "txtKazeiShiireKingaku1"
        Me.txtKazeiShiireKingaku1.ReadOnly = True
        Me.txtKazeiShiireKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiireKingaku1.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1.SpinPosition = GrapeCity.Win.Input.SpinPosition.Last
        Me.txtKazeiShiireKingaku1.TabIndex = 0
        Me.txtKazeiShiireKingaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiShiireKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku1.Value = Nothing
        '
        'lblKazeiShiireKingaku3_2
        '
        lblKazeiShiireKingaku3_2_Appearance.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku3_2.Appearance = lblKazeiShiireKingaku3_2_Appearance
        Me.lblKazeiShiireKingaku3_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku3_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku3_2.JustifyFull = True
        Me.lblKazeiShiireKingaku3_2.Location = New System.Drawing.Point(64, 127)
        Me.lblKazeiShiireKingaku3_2.Name = "lblKazeiShiireKingaku3_2"
        Me.lblKazeiShiireKingaku3_2.Size = New System.Drawing.Size(501, 17)
        Me.lblKazeiShiireKingaku3_2.TabIndex = 539
        Me.lblKazeiShiireKingaku3_2.Text = "（課税取引金額計算表（事業所得用）の③Ｃ欄の金額と○Ｃ欄の金額の合計額）"
        '
        'lblKazeiShiireKingaku2_2
        '
        lblKazeiShiireKingaku2_2_Appearance.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku2_2.Appearance = lblKazeiShiireKingaku2_2_Appearance
        Me.lblKazeiShiireKingaku2_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku2_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku2_2.JustifyFull = True
        Me.lblKazeiShiireKingaku2_2.Location = New System.Drawing.Point(64, 77)
        Me.lblKazeiShiireKingaku2_2.Name = "lblKazeiShiireKingaku2_2"
        Me.lblKazeiShiireKingaku2_2.Size = New System.Drawing.Size(501, 17)
        Me.lblKazeiShiireKingaku2_2.TabIndex = 538
        Me.lblKazeiShiireKingaku2_2.Text = "（課税取引金額計算表（事業所得用）の③Ｂ欄の金額と○Ｂ欄の金額の合計額）"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(775, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 983)
        Me.JalnorexLine39.TabIndex = 531
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, -2)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine38.TabIndex = 536
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(1, 784)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine45.TabIndex = 534
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(59, 637)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine47.TabIndex = 534
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(59, 49)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine56.TabIndex = 534
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(59, 98)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine55.TabIndex = 534
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(29, 147)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(747, 1)
        Me.JalnorexLine54.TabIndex = 534
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(59, 196)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine53.TabIndex = 534
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(59, 245)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine52.TabIndex = 534
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(59, 343)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine51.TabIndex = 534
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(59, 392)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine50.TabIndex = 534
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(59, 490)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine49.TabIndex = 534
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(59, 539)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine48.TabIndex = 534
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(59, 686)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(717, 1)
        Me.JalnorexLine46.TabIndex = 534
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(1, 735)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine36.TabIndex = 534
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(1, 588)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine35.TabIndex = 533
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 440)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine34.TabIndex = 532
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 294)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine33.TabIndex = 531
        Me.JalnorexLine33.TabStop = False
        '
        'txtKazeiShiireKingaku17
        '
        Me.txtKazeiShiireKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku17.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku17.Location = New System.Drawing.Point(608, 872)
        Me.txtKazeiShiireKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku17.Name = "txtKazeiShiireKingaku17"
        Me.txtKazeiShiireKingaku17.ReadOnly = True
        Me.txtKazeiShiireKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiireKingaku17.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku17.TabIndex = 19
        Me.txtKazeiShiireKingaku17.TabStop = False
        Me.txtKazeiShiireKingaku17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku17.Value = Nothing
        '
        'lblKazeiShiireKingaku17_1
        '
        Me.lblKazeiShiireKingaku17_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku17_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku17_1.Location = New System.Drawing.Point(78, 912)
        Me.lblKazeiShiireKingaku17_1.Name = "lblKazeiShiireKingaku17_1"
        Me.lblKazeiShiireKingaku17_1.Size = New System.Drawing.Size(430, 32)
        Me.lblKazeiShiireKingaku17_1.TabIndex = 117
        Me.lblKazeiShiireKingaku17_1.Text = "税抜経理方式によっている場合は、⑯欄の金額に輸入取引以外の取引に係る仮払消費税等の金額を加算して計算します。"
        '
        'linWaru
        '
        Me.linWaru.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linWaru.Location = New System.Drawing.Point(319, 873)
        Me.linWaru.Name = "linWaru"
        Me.linWaru.Size = New System.Drawing.Size(39, 1)
        Me.linWaru.TabIndex = 116
        Me.linWaru.TabStop = False
        '
        'lblKazeiShiire16Zeikomi_4
        '
        Me.lblKazeiShiire16Zeikomi_4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiire16Zeikomi_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiire16Zeikomi_4.Location = New System.Drawing.Point(324, 876)
        Me.lblKazeiShiire16Zeikomi_4.Name = "lblKazeiShiire16Zeikomi_4"
        Me.lblKazeiShiire16Zeikomi_4.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiShiire16Zeikomi_4.TabIndex = 115
        Me.lblKazeiShiire16Zeikomi_4.Text = "108"
        '
        'lblKazeiShiire16Zeikomi_3
        '
        lblKazeiShiire16Zeikomi_3_Appearance.TextHAlignAsString = "Center"
        Me.lblKazeiShiire16Zeikomi_3.Appearance = lblKazeiShiire16Zeikomi_3_Appearance
        Me.lblKazeiShiire16Zeikomi_3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiire16Zeikomi_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiire16Zeikomi_3.Location = New System.Drawing.Point(324, 855)
        Me.lblKazeiShiire16Zeikomi_3.Name = "lblKazeiShiire16Zeikomi_3"
        Me.lblKazeiShiire16Zeikomi_3.Size = New System.Drawing.Size(29, 15)
        Me.lblKazeiShiire16Zeikomi_3.TabIndex = 114
        Me.lblKazeiShiire16Zeikomi_3.Text = "6.3"
        '
        'lblKazeiShiire16Zeikomi_2
        '
        Me.lblKazeiShiire16Zeikomi_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiire16Zeikomi_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiire16Zeikomi_2.Location = New System.Drawing.Point(263, 865)
        Me.lblKazeiShiire16Zeikomi_2.Name = "lblKazeiShiire16Zeikomi_2"
        Me.lblKazeiShiire16Zeikomi_2.Size = New System.Drawing.Size(52, 14)
        Me.lblKazeiShiire16Zeikomi_2.TabIndex = 113
        Me.lblKazeiShiire16Zeikomi_2.Text = "円　Ｘ"
        '
        'txtKazeiShiire16Zeikomi
        '
        Me.txtKazeiShiire16Zeikomi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiire16Zeikomi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiire16Zeikomi.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiire16Zeikomi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiire16Zeikomi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiire16Zeikomi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiire16Zeikomi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiire16Zeikomi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiire16Zeikomi.Location = New System.Drawing.Point(91, 860)
        Me.txtKazeiShiire16Zeikomi.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiire16Zeikomi.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiire16Zeikomi.Name = "txtKazeiShiire16Zeikomi"
        Me.txtKazeiShiire16Zeikomi.ReadOnly = True
        Me.txtKazeiShiire16Zeikomi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.NumberAdd, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtKazeiShiire16Zeikomi.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiire16Zeikomi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiire16Zeikomi.TabIndex = 18
        Me.txtKazeiShiire16Zeikomi.TabStop = False
        Me.txtKazeiShiire16Zeikomi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiire16Zeikomi.Value = Nothing
        '
        'lblKazeiShiire16Zeikomi
        '
        Me.lblKazeiShiire16Zeikomi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiire16Zeikomi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiire16Zeikomi.Location = New System.Drawing.Point(83, 832)
        Me.lblKazeiShiire16Zeikomi.Name = "lblKazeiShiire16Zeikomi"
        Me.lblKazeiShiire16Zeikomi.Size = New System.Drawing.Size(114, 14)
        Me.lblKazeiShiire16Zeikomi.TabIndex = 111
        Me.lblKazeiShiire16Zeikomi.Text = "（⑯の金額）"
        '
        'txtKazeiShiireKingaku16
        '
        Me.txtKazeiShiireKingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.First, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
    End Sub
End Class
