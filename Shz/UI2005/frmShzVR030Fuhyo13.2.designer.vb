Partial Class frmShzVR030Fuhyo13
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.lblFhyo1_3Kingaku2No.Text = "②"
        '
        'lblFhyo1_3Kingaku2
        '
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku2.Appearance = Appearance110
        Me.lblFhyo1_3Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku2.JustifyFull = True
        Me.lblFhyo1_3Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku2.Location = New System.Drawing.Point(3, 124)
        Me.lblFhyo1_3Kingaku2.Name = "lblFhyo1_3Kingaku2"
        Me.lblFhyo1_3Kingaku2.Size = New System.Drawing.Size(154, 35)
        Me.lblFhyo1_3Kingaku2.TabIndex = 902
        Me.lblFhyo1_3Kingaku2.Text = "消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 121)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 901
        Me.JalnorexLine53.TabStop = False
        '
        'txtFhyo1_3Kingaku1_2C
        '
        Me.txtFhyo1_3Kingaku1_2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku1_2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1_2C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku1_2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku1_2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku1_2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_2C.Location = New System.Drawing.Point(638, 89)
        Me.txtFhyo1_3Kingaku1_2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1_2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1_2C.Name = "txtFhyo1_3Kingaku1_2C"
        Me.txtFhyo1_3Kingaku1_2C.ReadOnly = True
        Me.txtFhyo1_3Kingaku1_2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku1_2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku1_2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_2C.TabIndex = 7
        Me.txtFhyo1_3Kingaku1_2C.TabStop = False
        Me.txtFhyo1_3Kingaku1_2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku1_2C.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine52.Location = New System.Drawing.Point(24, 81)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine52.TabIndex = 894
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo1_3Kingaku5_2x2
        '
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku5_2x2.Appearance = Appearance107
        Me.lblFhyo1_3Kingaku5_2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku5_2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5_2x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku5_2x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku5_2x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku5_2x2.Location = New System.Drawing.Point(71, 340)
        Me.lblFhyo1_3Kingaku5_2x2.Name = "lblFhyo1_3Kingaku5_2x2"
        Me.lblFhyo1_3Kingaku5_2x2.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_3Kingaku5_2x2.TabIndex = 889
        Me.lblFhyo1_3Kingaku5_2x2.Text = "れの返還等対"
        '
        'lblFhyo1_3Kingaku5_2x3
        '
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku5_2x3.Appearance = Appearance108
        Me.lblFhyo1_3Kingaku5_2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku5_2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5_2x3.JustifyFull = True
        Me.lblFhyo1_3Kingaku5_2x3.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku5_2x3.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku5_2x3.Location = New System.Drawing.Point(72, 352)
        Me.lblFhyo1_3Kingaku5_2x3.Name = "lblFhyo1_3Kingaku5_2x3"
        Me.lblFhyo1_3Kingaku5_2x3.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_3Kingaku5_2x3.TabIndex = 888
        Me.lblFhyo1_3Kingaku5_2x3.Text = "価に係る税額"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(70, 286)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine49.TabIndex = 886
        Me.JalnorexLine49.TabStop = False
        '
        'txtFhyo1_3Kingaku7C
        '
        Me.txtFhyo1_3Kingaku7C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku7C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku7C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku7C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku7C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku7C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku7C.Location = New System.Drawing.Point(638, 416)
        Me.txtFhyo1_3Kingaku7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku7C.Name = "txtFhyo1_3Kingaku7C"
        Me.txtFhyo1_3Kingaku7C.ReadOnly = True
        Me.txtFhyo1_3Kingaku7C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku7C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku7C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku7C.TabIndex = 30
        Me.txtFhyo1_3Kingaku7C.TabStop = False
        Me.txtFhyo1_3Kingaku7C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku7C.Value = Nothing
        '
        'txtFhyo1_3Kingaku7B
        '
        Me.txtFhyo1_3Kingaku7B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku7B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku7B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku7B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku7B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku7B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku7B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku7B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku7B.Location = New System.Drawing.Point(423, 416)
        Me.txtFhyo1_3Kingaku7B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku7B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku7B.Name = "txtFhyo1_3Kingaku7B"
        Me.txtFhyo1_3Kingaku7B.ReadOnly = True
        Me.txtFhyo1_3Kingaku7B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku7B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku7B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku7B.TabIndex = 29
        Me.txtFhyo1_3Kingaku7B.TabStop = False
        Me.txtFhyo1_3Kingaku7B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku7B.Value = Nothing
        '
        'txtFhyo1_3Kingaku7A
        '
        Me.txtFhyo1_3Kingaku7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku7A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku7A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku7A.Location = New System.Drawing.Point(208, 416)
        Me.txtFhyo1_3Kingaku7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku7A.Name = "txtFhyo1_3Kingaku7A"
        Me.txtFhyo1_3Kingaku7A.ReadOnly = True
        Me.txtFhyo1_3Kingaku7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku7A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku7A.TabIndex = 28
        Me.txtFhyo1_3Kingaku7A.TabStop = False
        Me.txtFhyo1_3Kingaku7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku7A.Value = Nothing
        '
        'txtFhyo1_3Kingaku6C
        '
        Me.txtFhyo1_3Kingaku6C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku6C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku6C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku6C.Location = New System.Drawing.Point(638, 375)
        Me.txtFhyo1_3Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku6C.Name = "txtFhyo1_3Kingaku6C"
        Me.txtFhyo1_3Kingaku6C.ReadOnly = True
        Me.txtFhyo1_3Kingaku6C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku6C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku6C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku6C.TabIndex = 27
        Me.txtFhyo1_3Kingaku6C.TabStop = False
        Me.txtFhyo1_3Kingaku6C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku6C.Value = Nothing
        '
        'txtFhyo1_3Kingaku6B
        '
        Me.txtFhyo1_3Kingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku6B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku6B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku6B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku6B.Location = New System.Drawing.Point(423, 375)
        Me.txtFhyo1_3Kingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku6B.Name = "txtFhyo1_3Kingaku6B"
        Me.txtFhyo1_3Kingaku6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku6B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku6B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku6B.TabIndex = 26
        Me.txtFhyo1_3Kingaku6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku6B.Value = Nothing
        '
        'txtFhyo1_3Kingaku6A
        '
        Me.txtFhyo1_3Kingaku6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku6A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku6A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku6A.Location = New System.Drawing.Point(208, 375)
        Me.txtFhyo1_3Kingaku6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku6A.Name = "txtFhyo1_3Kingaku6A"
        Me.txtFhyo1_3Kingaku6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku6A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku6A.TabIndex = 25
        Me.txtFhyo1_3Kingaku6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku6A.Value = Nothing
        '
        'lblFhyo1_3Kingaku7No
        '
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku7No.Appearance = Appearance106
        Me.lblFhyo1_3Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku7No.Location = New System.Drawing.Point(158, 408)
        Me.lblFhyo1_3Kingaku7No.Name = "lblFhyo1_3Kingaku7No"
        Me.lblFhyo1_3Kingaku7No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku7No.TabIndex = 885
        Me.lblFhyo1_3Kingaku7No.Text = "⑦"
        '
        'lblFhyo1_3Kingaku7x2
        '
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Top"
        Me.lblFhyo1_3Kingaku7x2.Appearance = Appearance105
        Me.lblFhyo1_3Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku7x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku7x2.Location = New System.Drawing.Point(48, 428)
        Me.lblFhyo1_3Kingaku7x2.Name = "lblFhyo1_3Kingaku7x2"
        Me.lblFhyo1_3Kingaku7x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku7x2.TabIndex = 884
        Me.lblFhyo1_3Kingaku7x2.Text = "（④＋⑤＋⑥）"
        '
        'lblFhyo1_3Kingaku7x1
        '
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku7x1.Appearance = Appearance104
        Me.lblFhyo1_3Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku7x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku7x1.Location = New System.Drawing.Point(48, 408)
        Me.lblFhyo1_3Kingaku7x1.Name = "lblFhyo1_3Kingaku7x1"
        Me.lblFhyo1_3Kingaku7x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku7x1.TabIndex = 883
        Me.lblFhyo1_3Kingaku7x1.Text = "控除税額小計"
        '
        'lblFhyo1_3Kingaku6No
        '
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku6No.Appearance = Appearance103
        Me.lblFhyo1_3Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku6No.Location = New System.Drawing.Point(158, 367)
        Me.lblFhyo1_3Kingaku6No.Name = "lblFhyo1_3Kingaku6No"
        Me.lblFhyo1_3Kingaku6No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_3Kingaku6No.TabIndex = 882
        Me.lblFhyo1_3Kingaku6No.Text = "⑥"
        '
        'lblFhyo1_3Kingaku6x2
        '
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Top"
        Me.lblFhyo1_3Kingaku6x2.Appearance = Appearance102
        Me.lblFhyo1_3Kingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku6x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku6x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku6x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku6x2.Location = New System.Drawing.Point(48, 387)
        Me.lblFhyo1_3Kingaku6x2.Name = "lblFhyo1_3Kingaku6x2"
        Me.lblFhyo1_3Kingaku6x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku6x2.TabIndex = 881
        Me.lblFhyo1_3Kingaku6x2.Text = "係る税額"
        '
        'lblFhyo1_3Kingaku6x1
        '
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku6x1.Appearance = Appearance101
        Me.lblFhyo1_3Kingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku6x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku6x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku6x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku6x1.Location = New System.Drawing.Point(48, 367)
        Me.lblFhyo1_3Kingaku6x1.Name = "lblFhyo1_3Kingaku6x1"
        Me.lblFhyo1_3Kingaku6x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_3Kingaku6x1.TabIndex = 880
        Me.lblFhyo1_3Kingaku6x1.Text = "貸倒れに"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine50.Location = New System.Drawing.Point(47, 407)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine50.TabIndex = 879
        Me.JalnorexLine50.TabStop = False
        '
        'txtFhyo1_3Kingaku1B
        '
        Me.txtFhyo1_3Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1B.Location = New System.Drawing.Point(423, 10)
        Me.txtFhyo1_3Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1B.Name = "txtFhyo1_3Kingaku1B"
        Me.txtFhyo1_3Kingaku1B.ReadOnly = True
        Me.txtFhyo1_3Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku1B.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_3Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1B.TabIndex = 1
        Me.txtFhyo1_3Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku1B.Value = Nothing
        '
        'lblYen3
        '
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance100
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(800, 2)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 868
        Me.lblYen3.Text = "円"
        '
        'txtFhyo1_3Kingaku1A
        '
        Me.txtFhyo1_3Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1A.Location = New System.Drawing.Point(208, 10)
        Me.txtFhyo1_3Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1A.Name = "txtFhyo1_3Kingaku1A"
        Me.txtFhyo1_3Kingaku1A.ReadOnly = True
        Me.txtFhyo1_3Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku1A.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_3Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1A.TabIndex = 0
        Me.txtFhyo1_3Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku1A.Value = Nothing
        '
        'lblYen1
        '
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance99
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(373, 2)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 866
        Me.lblYen1.Text = "円"
        '
        'txtFhyo1_3Kingaku13C
        '
        Me.txtFhyo1_3Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo1_3Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
