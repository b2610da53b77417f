Partial Public Class frmShz10PerT05x01x
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''部分メソッド。InitializeComponent() を分割しています。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKingaku4_1
        '
        Me.txtKingaku4_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku4_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku4_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_1.TabIndex = 10
        Me.txtKingaku4_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku4_1.Value = Nothing
        '
        'txtKingaku3_1
        '
        Me.txtKingaku3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku3_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku3_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku3_1.Location = New System.Drawing.Point(285, 246)
        Me.txtKingaku3_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku3_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku3_1.Name = "txtKingaku3_1"
        Me.txtKingaku3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku3_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3_1.TabIndex = 9
        Me.txtKingaku3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku3_1.Value = Nothing
        '
        'txtKingaku6
        '
        Me.txtKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6.Location = New System.Drawing.Point(925, 486)
        Me.txtKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6.Name = "txtKingaku6"
        Me.txtKingaku6.ReadOnly = True
        Me.txtKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku6.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6.TabIndex = 32
        Me.txtKingaku6.TabStop = False
        Me.txtKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku6.Value = Nothing
        '
        'txtKingaku7_3
        '
        Me.txtKingaku7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku7_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7_3.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku7_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku7_3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_3.Location = New System.Drawing.Point(711, 564)
        Me.txtKingaku7_3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7_3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7_3.Name = "txtKingaku7_3"
        Me.txtKingaku7_3.ReadOnly = True
        Me.txtKingaku7_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku7_3.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_3.TabIndex = 31
        Me.txtKingaku7_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku7_3.Value = Nothing
        '
        'txtKingaku7_2
        '
        Me.txtKingaku7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku7_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku7_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku7_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_2.Location = New System.Drawing.Point(498, 563)
        Me.txtKingaku7_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7_2.Name = "txtKingaku7_2"
        Me.txtKingaku7_2.ReadOnly = True
        Me.txtKingaku7_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku7_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_2.TabIndex = 22
        Me.txtKingaku7_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku7_2.Value = Nothing
        '
        'txtKingaku7_1
        '
        Me.txtKingaku7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku7_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku7_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku7_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_1.Location = New System.Drawing.Point(285, 563)
        Me.txtKingaku7_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7_1.Name = "txtKingaku7_1"
        Me.txtKingaku7_1.ReadOnly = True
        Me.txtKingaku7_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku7_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_1.TabIndex = 13
        Me.txtKingaku7_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku7_1.Value = Nothing
        '
        'txtKingaku6_3
        '
        Me.txtKingaku6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku6_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku6_3.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku6_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku6_3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_3.Location = New System.Drawing.Point(711, 486)
        Me.txtKingaku6_3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6_3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6_3.Name = "txtKingaku6_3"
        Me.txtKingaku6_3.ReadOnly = True
        Me.txtKingaku6_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku6_3.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku6_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_3.TabIndex = 30
        Me.txtKingaku6_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku6_3.Value = Nothing
        '
        'txtKingaku6_2
        '
        Me.txtKingaku6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku6_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku6_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku6_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku6_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_2.Location = New System.Drawing.Point(498, 486)
        Me.txtKingaku6_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6_2.Name = "txtKingaku6_2"
        Me.txtKingaku6_2.ReadOnly = True
        Me.txtKingaku6_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku6_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku6_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_2.TabIndex = 21
        Me.txtKingaku6_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku6_2.Value = Nothing
        '
        'lblKonnanJigyo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKonnanJigyo.Appearance = Appearance1
        Me.lblKonnanJigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKonnanJigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKonnanJigyo.JustifyPaddingLeft = 10
        Me.lblKonnanJigyo.JustifyPaddingRight = 10
        Me.lblKonnanJigyo.Location = New System.Drawing.Point(10, 60)
        Me.lblKonnanJigyo.Name = "lblKonnanJigyo"
        Me.lblKonnanJigyo.Size = New System.Drawing.Size(25, 637)
        Me.lblKonnanJigyo.TabIndex = 1908
        Me.lblKonnanJigyo.Text = "税率ごとの区分が困難な事業における課税資産の譲渡等"
        '
        'txtKingaku6_1
        '
        Me.txtKingaku6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku6_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku6_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku6_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku6_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_1.Location = New System.Drawing.Point(285, 486)
        Me.txtKingaku6_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6_1.Name = "txtKingaku6_1"
        Me.txtKingaku6_1.ReadOnly = True
        Me.txtKingaku6_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku6_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku6_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_1.TabIndex = 12
        Me.txtKingaku6_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku6_1.Value = Nothing
        '
        'txtKingaku1_1
        '
        Me.txtKingaku1_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku1_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullReference
        Me.txtKingaku1_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku1_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku1_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku1_1.Location = New System.Drawing.Point(285, 87)
        Me.txtKingaku1_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku1_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku1_1.Name = "txtKingaku1_1"
        Me.txtKingaku1_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku1_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku1_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1_1.TabIndex = 6
        Me.txtKingaku1_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku1_1.Value = Nothing
        '
        'lblKazeiUriageRate5x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblKazeiUriageRate5x2.Appearance = Appearance2
        Me.lblKazeiUriageRate5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate5x2.JustifyFull = True
        Me.lblKazeiUriageRate5x2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageRate5x2.JustifyPaddingRight = 10
        Me.lblKazeiUriageRate5x2.Location = New System.Drawing.Point(42, 418)
        Me.lblKazeiUriageRate5x2.Name = "lblKazeiUriageRate5x2"
        Me.lblKazeiUriageRate5x2.Size = New System.Drawing.Size(191, 38)
        Me.lblKazeiUriageRate5x2.TabIndex = 1905
        Me.lblKazeiUriageRate5x2.Text = "(④／③)　(※1)"
        '
        'lblKazeiUriageRate5x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKazeiUriageRate5x1.Appearance = Appearance3
        Me.lblKazeiUriageRate5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate5x1.JustifyFull = True
        Me.lblKazeiUriageRate5x1.Location = New System.Drawing.Point(42, 378)
        Me.lblKazeiUriageRate5x1.Name = "lblKazeiUriageRate5x1"
        Me.lblKazeiUriageRate5x1.Size = New System.Drawing.Size(191, 38)
        Me.lblKazeiUriageRate5x1.TabIndex = 1904
        Me.lblKazeiUriageRate5x1.Text = "軽減売上割合"
        '
        'lblKingaku4x1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKingaku4x1.Appearance = Appearance4
        Me.lblKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku4x1.JustifyFull = True
        Me.lblKingaku4x1.Location = New System.Drawing.Point(42, 309)
        Me.lblKingaku4x1.Name = "lblKingaku4x1"
        Me.lblKingaku4x1.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku4x1.TabIndex = 1901
        Me.lblKingaku4x1.Text = "③のうち、軽減対象資産の譲渡等"
        '
        'lblKingaku4x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku4x2.Appearance = Appearance5
        Me.lblKingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku4x2.JustifyFull = True
        Me.lblKingaku4x2.Location = New System.Drawing.Point(42, 327)
        Me.lblKingaku4x2.Name = "lblKingaku4x2"
        Me.lblKingaku4x2.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku4x2.TabIndex = 1902
        Me.lblKingaku4x2.Text = "(税率6.24％適用分)に"
        '
        'lblKingaku4x3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKingaku4x3.Appearance = Appearance6
        Me.lblKingaku4x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku4x3.JustifyFull = True
        Me.lblKingaku4x3.Location = New System.Drawing.Point(42, 345)
        Me.lblKingaku4x3.Name = "lblKingaku4x3"
        Me.lblKingaku4x3.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku4x3.TabIndex = 1903
        Me.lblKingaku4x3.Text = "係る部分の金額(税込み)"
        '
        'lblKingaku3x3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblKingaku3x3.Appearance = Appearance7
        Me.lblKingaku3x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku3x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3x3.JustifyFull = True
        Me.lblKingaku3x3.Location = New System.Drawing.Point(42, 267)
        Me.lblKingaku3x3.Name = "lblKingaku3x3"
        Me.lblKingaku3x3.Size = New System.Drawing.Size(191, 25)
        Me.lblKingaku3x3.TabIndex = 1900
        Me.lblKingaku3x3.Text = "税込価額の合計額"
        '
        'lblKingaku3x1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblKingaku3x1.Appearance = Appearance8
        Me.lblKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku3x1.JustifyFull = True
        Me.lblKingaku3x1.Location = New System.Drawing.Point(42, 223)
        Me.lblKingaku3x1.Name = "lblKingaku3x1"
        Me.lblKingaku3x1.Size = New System.Drawing.Size(191, 26)
        Me.lblKingaku3x1.TabIndex = 1898
        Me.lblKingaku3x1.Text = "②の期間中に行った"
        '
        'lblEigyoDate2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Top"
        Me.lblEigyoDate2.Appearance = Appearance9
        Me.lblEigyoDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEigyoDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEigyoDate2.JustifyFull = True
        Me.lblEigyoDate2.Location = New System.Drawing.Point(42, 179)
        Me.lblEigyoDate2.Name = "lblEigyoDate2"
        Me.lblEigyoDate2.Size = New System.Drawing.Size(191, 38)
        Me.lblEigyoDate2.TabIndex = 1897
        Me.lblEigyoDate2.Text = "連続する10営業日"
        '
        'lblEigyoDate1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblEigyoDate1.Appearance = Appearance10
        Me.lblEigyoDate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEigyoDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEigyoDate1.JustifyFull = True
        Me.lblEigyoDate1.Location = New System.Drawing.Point(42, 139)
        Me.lblEigyoDate1.Name = "lblEigyoDate1"
        Me.lblEigyoDate1.Size = New System.Drawing.Size(191, 38)
        Me.lblEigyoDate1.TabIndex = 1896
        Me.lblEigyoDate1.Text = "通常の事業を行う"
        '
        'lblKingaku1x2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Top"
        Me.lblKingaku1x2.Appearance = Appearance11
        Me.lblKingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1x2.JustifyFull = True
        Me.lblKingaku1x2.Location = New System.Drawing.Point(42, 100)
        Me.lblKingaku1x2.Name = "lblKingaku1x2"
        Me.lblKingaku1x2.Size = New System.Drawing.Size(191, 38)
        Me.lblKingaku1x2.TabIndex = 1895
        Me.lblKingaku1x2.Text = "税込価額の合計額"
        '
        'lblKingaku1x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblKingaku1x1.Appearance = Appearance12
        Me.lblKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1x1.JustifyFull = True
        Me.lblKingaku1x1.Location = New System.Drawing.Point(42, 60)
        Me.lblKingaku1x1.Name = "lblKingaku1x1"
        Me.lblKingaku1x1.Size = New System.Drawing.Size(191, 38)
        Me.lblKingaku1x1.TabIndex = 1894
        Me.lblKingaku1x1.Text = "課税資産の譲渡等の"
        '
        'lblKingaku7x1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKingaku7x1.Appearance = Appearance13
        Me.lblKingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku7x1.JustifyFull = True
        Me.lblKingaku7x1.Location = New System.Drawing.Point(42, 538)
        Me.lblKingaku7x1.Name = "lblKingaku7x1"
        Me.lblKingaku7x1.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku7x1.TabIndex = 1883
        Me.lblKingaku7x1.Text = "軽減対象資産の譲渡等以外の"
        '
        'lblKingaku6x4
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKingaku6x4.Appearance = Appearance14
        Me.lblKingaku6x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku6x4.JustifyFull = True
        Me.lblKingaku6x4.Location = New System.Drawing.Point(42, 515)
        Me.lblKingaku6x4.Name = "lblKingaku6x4"
        Me.lblKingaku6x4.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku6x4.TabIndex = 1882
        Me.lblKingaku6x4.Text = "(①×④／③×100／108)(※1)"
        '
        'lblKingaku6x1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKingaku6x1.Appearance = Appearance15
        Me.lblKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku6x1.JustifyFull = True
        Me.lblKingaku6x1.Location = New System.Drawing.Point(42, 462)
        Me.lblKingaku6x1.Name = "lblKingaku6x1"
        Me.lblKingaku6x1.Size = New System.Drawing.Size(191, 18)
        Me.lblKingaku6x1.TabIndex = 863
        Me.lblKingaku6x1.Text = "軽減対象資産の譲渡等"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(41, 60)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 638)
        Me.JalnorexLine19.TabIndex = 65
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalDoubleLine
        Me.JalnorexLine42.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(254, 57)
        Me.JalnorexLine42.TabIndex = 1879
        Me.JalnorexLine42.TabStop = False
        '
        'lblKingaku6_3Yen
        '
        Me.lblKingaku6_3Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6_3Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6_3Yen.Location = New System.Drawing.Point(874, 461)
        Me.lblKingaku6_3Yen.Name = "lblKingaku6_3Yen"
        Me.lblKingaku6_3Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku6_3Yen.TabIndex = 1818
        Me.lblKingaku6_3Yen.Text = "円"

    End Sub

End Class
