Option Strict Off
Option Explicit On

Partial Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim Appearance464 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance465 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance466 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance467 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance468 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5_3Kingaku10x1
        '
        Me.lblFhyo5_3Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku10x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_3Kingaku10x1.Name = "lblFhyo5_3Kingaku10x1"
        Me.lblFhyo5_3Kingaku10x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku10x1.TabIndex = 44
        Me.lblFhyo5_3Kingaku10x1.Text = "第四種事業"
        '
        'lblFhyo5_3Kingaku10x2
        '
        Appearance464.TextHAlignAsString = "Center"
        Appearance464.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku10x2.Appearance = Appearance464
        Me.lblFhyo5_3Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku10x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku10x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_3Kingaku10x2.Name = "lblFhyo5_3Kingaku10x2"
        Me.lblFhyo5_3Kingaku10x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku10x2.TabIndex = 45
        Me.lblFhyo5_3Kingaku10x2.Text = "（その他）"
        '
        'lblFhyo5_3Kingaku10No
        '
        Appearance465.TextHAlignAsString = "Center"
        Appearance465.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku10No.Appearance = Appearance465
        Me.lblFhyo5_3Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku10No.Location = New System.Drawing.Point(158, 207)
        Me.lblFhyo5_3Kingaku10No.Name = "lblFhyo5_3Kingaku10No"
        Me.lblFhyo5_3Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku10No.TabIndex = 102
        Me.lblFhyo5_3Kingaku10No.Text = "⑩"
        '
        'txtFhyo5_3Kingaku11C
        '
        Me.txtFhyo5_3Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku11C.Location = New System.Drawing.Point(616, 255)
        Me.txtFhyo5_3Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku11C.Name = "txtFhyo5_3Kingaku11C"
        Me.txtFhyo5_3Kingaku11C.ReadOnly = True
        Me.txtFhyo5_3Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku11C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11C.TabIndex = 56
        Me.txtFhyo5_3Kingaku11C.TabStop = False
        Me.txtFhyo5_3Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku11C.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(24, 247)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine39.TabIndex = 100
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo5_3Kingaku6B
        '
        Me.txtFhyo5_3Kingaku6B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku6B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku6B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku6B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku6B.Location = New System.Drawing.Point(430, 56)
        Me.txtFhyo5_3Kingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku6B.Name = "txtFhyo5_3Kingaku6B"
        Me.txtFhyo5_3Kingaku6B.ReadOnly = True
        Me.txtFhyo5_3Kingaku6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku6B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku6B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku6B.TabIndex = 31
        Me.txtFhyo5_3Kingaku6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku6B.Value = Nothing
        '
        'txtFhyo5_3Kingaku6A
        '
        Me.txtFhyo5_3Kingaku6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku6A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku6A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku6A.Location = New System.Drawing.Point(209, 56)
        Me.txtFhyo5_3Kingaku6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku6A.Name = "txtFhyo5_3Kingaku6A"
        Me.txtFhyo5_3Kingaku6A.ReadOnly = True
        Me.txtFhyo5_3Kingaku6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku6A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku6A.TabIndex = 30
        Me.txtFhyo5_3Kingaku6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku6A.Value = Nothing
        '
        'txtFhyo5_3Kingaku10C
        '
        Me.txtFhyo5_3Kingaku10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku10C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku10C.Location = New System.Drawing.Point(616, 214)
        Me.txtFhyo5_3Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku10C.Name = "txtFhyo5_3Kingaku10C"
        Me.txtFhyo5_3Kingaku10C.ReadOnly = True
        Me.txtFhyo5_3Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku10C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10C.TabIndex = 51
        Me.txtFhyo5_3Kingaku10C.TabStop = False
        Me.txtFhyo5_3Kingaku10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku10C.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(25, 206)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine37.TabIndex = 96
        Me.JalnorexLine37.TabStop = False
        '
        'txtFhyo5_3Kingaku8B
        '
        Me.txtFhyo5_3Kingaku8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku8B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku8B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku8B.Location = New System.Drawing.Point(430, 132)
        Me.txtFhyo5_3Kingaku8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku8B.Name = "txtFhyo5_3Kingaku8B"
        Me.txtFhyo5_3Kingaku8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku8B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8B.TabIndex = 40
        Me.txtFhyo5_3Kingaku8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku8B.Value = Nothing
        '
        'txtFhyo5_3Kingaku7A
        '
        Me.txtFhyo5_3Kingaku7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku7A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku7A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku7A.Location = New System.Drawing.Point(209, 91)
        Me.txtFhyo5_3Kingaku7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku7A.Name = "txtFhyo5_3Kingaku7A"
        Me.txtFhyo5_3Kingaku7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku7A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7A.TabIndex = 34
        Me.txtFhyo5_3Kingaku7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku7A.Value = Nothing
        '
        'txtFhyo5_3Kingaku7B
        '
        Me.txtFhyo5_3Kingaku7B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku7B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku7B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku7B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku7B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku7B.Location = New System.Drawing.Point(430, 91)
        Me.txtFhyo5_3Kingaku7B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku7B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku7B.Name = "txtFhyo5_3Kingaku7B"
        Me.txtFhyo5_3Kingaku7B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku7B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku7B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7B.TabIndex = 35
        Me.txtFhyo5_3Kingaku7B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku7B.Value = Nothing
        '
        'txtFhyo5_3Kingaku8A
        '
        Me.txtFhyo5_3Kingaku8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku8A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku8A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku8A.Location = New System.Drawing.Point(209, 132)
        Me.txtFhyo5_3Kingaku8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku8A.Name = "txtFhyo5_3Kingaku8A"
        Me.txtFhyo5_3Kingaku8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku8A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8A.TabIndex = 39
        Me.txtFhyo5_3Kingaku8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku8A.Value = Nothing
        '
        'lblFhyo5_3Kingaku9x1
        '
        Appearance466.TextHAlignAsString = "Center"
        Appearance466.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku9x1.Appearance = Appearance466
        Me.lblFhyo5_3Kingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku9x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku9x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku9x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku9x1.Location = New System.Drawing.Point(25, 168)
        Me.lblFhyo5_3Kingaku9x1.Name = "lblFhyo5_3Kingaku9x1"
        Me.lblFhyo5_3Kingaku9x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku9x1.TabIndex = 36
        Me.lblFhyo5_3Kingaku9x1.Text = "第三種事業"
        '
        'lblFhyo5_3Kingaku9x2
        '
        Appearance467.TextHAlignAsString = "Center"
        Appearance467.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku9x2.Appearance = Appearance467
        Me.lblFhyo5_3Kingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku9x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku9x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku9x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku9x2.Location = New System.Drawing.Point(25, 186)
        Me.lblFhyo5_3Kingaku9x2.Name = "lblFhyo5_3Kingaku9x2"
        Me.lblFhyo5_3Kingaku9x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku9x2.TabIndex = 37
        Me.lblFhyo5_3Kingaku9x2.Text = "（製造業等）"
        '
        'txtFhyo5_3Kingaku9C
        '
        Me.txtFhyo5_3Kingaku9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku9C.Location = New System.Drawing.Point(616, 173)
        Me.txtFhyo5_3Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku9C.Name = "txtFhyo5_3Kingaku9C"
        Me.txtFhyo5_3Kingaku9C.ReadOnly = True
        Me.txtFhyo5_3Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku9C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9C.TabIndex = 46
        Me.txtFhyo5_3Kingaku9C.TabStop = False
        Me.txtFhyo5_3Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku9C.Value = Nothing
        '
        'txtFhyo5_3Kingaku8C
        '
        Me.txtFhyo5_3Kingaku8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku8C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku8C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku8C.Location = New System.Drawing.Point(616, 132)
        Me.txtFhyo5_3Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku8C.Name = "txtFhyo5_3Kingaku8C"
        Me.txtFhyo5_3Kingaku8C.ReadOnly = True
        Me.txtFhyo5_3Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku8C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8C.TabIndex = 41
        Me.txtFhyo5_3Kingaku8C.TabStop = False
        Me.txtFhyo5_3Kingaku8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku8C.Value = Nothing
        '
        'txtFhyo5_3Kingaku7C
        '
        Me.txtFhyo5_3Kingaku7C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku7C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku7C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku7C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku7C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku7C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku7C.Location = New System.Drawing.Point(616, 91)
        Me.txtFhyo5_3Kingaku7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku7C.Name = "txtFhyo5_3Kingaku7C"
        Me.txtFhyo5_3Kingaku7C.ReadOnly = True
        Me.txtFhyo5_3Kingaku7C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku7C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku7C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7C.TabIndex = 36
        Me.txtFhyo5_3Kingaku7C.TabStop = False
        Me.txtFhyo5_3Kingaku7C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku7C.Value = Nothing
        '
        'txtFhyo5_3Kingaku6C
        '
        Me.txtFhyo5_3Kingaku6C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_3Kingaku6C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku6C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku6C.Location = New System.Drawing.Point(616, 56)
        Me.txtFhyo5_3Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku6C.Name = "txtFhyo5_3Kingaku6C"
        Me.txtFhyo5_3Kingaku6C.ReadOnly = True
        Me.txtFhyo5_3Kingaku6C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku6C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku6C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku6C.TabIndex = 32
        Me.txtFhyo5_3Kingaku6C.TabStop = False
        Me.txtFhyo5_3Kingaku6C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku6C.Value = Nothing
        '
        'lblFhyo5_3Kingaku9No
        '
        Appearance468.TextHAlignAsString = "Center"
        Appearance468.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku9No.Appearance = Appearance468
        Me.lblFhyo5_3Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
