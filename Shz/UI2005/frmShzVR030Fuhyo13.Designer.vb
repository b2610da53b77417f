Partial Class frmShzVR030Fuhyo13
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo1_3Kingaku1_1B
        '
        Me.txtFhyo1_3Kingaku1_1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku1_1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_1B.Location = New System.Drawing.Point(423, 49)
        Me.txtFhyo1_3Kingaku1_1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1_1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1_1B.Name = "txtFhyo1_3Kingaku1_1B"
        Me.txtFhyo1_3Kingaku1_1B.ReadOnly = True
        Me.txtFhyo1_3Kingaku1_1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku1_1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku1_1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_1B.TabIndex = 4
        Me.txtFhyo1_3Kingaku1_1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku1_1B.Value = Nothing
        '
        'txtFhyo1_3Kingaku1_1A
        '
        Me.txtFhyo1_3Kingaku1_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku1_1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1_1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1_3Kingaku1_1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku1_1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_1A.Location = New System.Drawing.Point(208, 49)
        Me.txtFhyo1_3Kingaku1_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1_1A.Name = "txtFhyo1_3Kingaku1_1A"
        Me.txtFhyo1_3Kingaku1_1A.ReadOnly = True
        Me.txtFhyo1_3Kingaku1_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku1_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku1_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_1A.TabIndex = 3
        Me.txtFhyo1_3Kingaku1_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku1_1A.Value = Nothing
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine36.Location = New System.Drawing.Point(179, 572)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine36.TabIndex = 942
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine35.Location = New System.Drawing.Point(393, 654)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(214, 41)
        Me.JalnorexLine35.TabIndex = 941
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine31.Location = New System.Drawing.Point(393, 613)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine31.TabIndex = 941
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine30.Location = New System.Drawing.Point(393, 572)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine30.TabIndex = 941
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine29.Location = New System.Drawing.Point(393, 531)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine29.TabIndex = 941
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine28.Location = New System.Drawing.Point(393, 490)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine28.TabIndex = 941
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine25.Location = New System.Drawing.Point(179, 490)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine25.TabIndex = 941
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine21.Location = New System.Drawing.Point(393, 449)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine21.TabIndex = 941
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine9.Location = New System.Drawing.Point(179, 449)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine9.TabIndex = 941
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine34.Location = New System.Drawing.Point(179, 531)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine34.TabIndex = 941
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine33.Location = New System.Drawing.Point(179, 654)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(214, 41)
        Me.JalnorexLine33.TabIndex = 939
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine32.Location = New System.Drawing.Point(179, 613)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(214, 40)
        Me.JalnorexLine32.TabIndex = 938
        Me.JalnorexLine32.TabStop = False
        '
        'lblFhyo1_3Kingaku5Uchiwake
        '
        Me.lblFhyo1_3Kingaku5Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku5Uchiwake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo1_3Kingaku5Uchiwake.IsVertical = True
        Me.lblFhyo1_3Kingaku5Uchiwake.Location = New System.Drawing.Point(49, 288)
        Me.lblFhyo1_3Kingaku5Uchiwake.Name = "lblFhyo1_3Kingaku5Uchiwake"
        Me.lblFhyo1_3Kingaku5Uchiwake.Size = New System.Drawing.Size(17, 76)
        Me.lblFhyo1_3Kingaku5Uchiwake.TabIndex = 923
        Me.lblFhyo1_3Kingaku5Uchiwake.TabStop = False
        Me.lblFhyo1_3Kingaku5Uchiwake.Text = "⑤の内訳"
        Me.lblFhyo1_3Kingaku5Uchiwake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoZeigaku
        '
        Me.lblKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZeigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoZeigaku.IsVertical = True
        Me.lblKojoZeigaku.Location = New System.Drawing.Point(9, 204)
        Me.lblKojoZeigaku.Name = "lblKojoZeigaku"
        Me.lblKojoZeigaku.Size = New System.Drawing.Size(29, 238)
        Me.lblKojoZeigaku.TabIndex = 922
        Me.lblKojoZeigaku.TabStop = False
        Me.lblKojoZeigaku.Text = "控      除      税      額"
        Me.lblKojoZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine58.Location = New System.Drawing.Point(179, 327)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(215, 39)
        Me.JalnorexLine58.TabIndex = 920
        Me.JalnorexLine58.TabStop = False
        '
        'txtFhyo1_3Kingaku5_2B
        '
        Me.txtFhyo1_3Kingaku5_2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku5_2B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1_3Kingaku5_2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku5_2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5_2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku5_2B.Location = New System.Drawing.Point(423, 334)
        Me.txtFhyo1_3Kingaku5_2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5_2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5_2B.Name = "txtFhyo1_3Kingaku5_2B"
        Me.txtFhyo1_3Kingaku5_2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku5_2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5_2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_2B.TabIndex = 23
        Me.txtFhyo1_3Kingaku5_2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku5_2B.Value = Nothing
        '
        'txtFhyo1_3Kingaku5B
        '
        Me.txtFhyo1_3Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1_3Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5B.Location = New System.Drawing.Point(423, 253)
        Me.txtFhyo1_3Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5B.Name = "txtFhyo1_3Kingaku5B"
        Me.txtFhyo1_3Kingaku5B.ReadOnly = True
        Me.txtFhyo1_3Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5B.TabIndex = 18
        Me.txtFhyo1_3Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku5B.Value = Nothing
        '
        'txtFhyo1_3Kingaku5A
        '
        Me.txtFhyo1_3Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1_3Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5A.Location = New System.Drawing.Point(208, 253)
        Me.txtFhyo1_3Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5A.Name = "txtFhyo1_3Kingaku5A"
        Me.txtFhyo1_3Kingaku5A.ReadOnly = True
        Me.txtFhyo1_3Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5A.TabIndex = 17
        Me.txtFhyo1_3Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku5A.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalTLBR
        Me.JalnorexLine56.Location = New System.Drawing.Point(179, 82)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(214, 39)
        Me.JalnorexLine56.TabIndex = 914
        Me.JalnorexLine56.TabStop = False
        '
        'lblFhyo1_3Kingaku1_2No
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku1_2No.Appearance = Appearance36
        Me.lblFhyo1_3Kingaku1_2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku1_2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku1_2No.Location = New System.Drawing.Point(159, 84)
        Me.lblFhyo1_3Kingaku1_2No.Name = "lblFhyo1_3Kingaku1_2No"
        Me.lblFhyo1_3Kingaku1_2No.Size = New System.Drawing.Size(19, 37)
        Me.lblFhyo1_3Kingaku1_2No.TabIndex = 910
        Me.lblFhyo1_3Kingaku1_2No.Text = "①❘2"
        '
        'lblFhyo1_3Kingaku1_1No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku1_1No.Appearance = Appearance4
        Me.lblFhyo1_3Kingaku1_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku1_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku1_1No.Location = New System.Drawing.Point(159, 43)
        Me.lblFhyo1_3Kingaku1_1No.Name = "lblFhyo1_3Kingaku1_1No"
        Me.lblFhyo1_3Kingaku1_1No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo1_3Kingaku1_1No.TabIndex = 909
        Me.lblFhyo1_3Kingaku1_1No.Text = "①❘1"
        '
        'lblFhyo1_3Kingaku1_2x2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku1_2x2.Appearance = Appearance6
        Me.lblFhyo1_3Kingaku1_2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku1_2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku1_2x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku1_2x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku1_2x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku1_2x2.Location = New System.Drawing.Point(24, 104)
        Me.lblFhyo1_3Kingaku1_2x2.Name = "lblFhyo1_3Kingaku1_2x2"
        Me.lblFhyo1_3Kingaku1_2x2.Size = New System.Drawing.Size(131, 15)
        Me.lblFhyo1_3Kingaku1_2x2.TabIndex = 908
        Me.lblFhyo1_3Kingaku1_2x2.Text = "係る支払対価の額"
        '
        'lblFhyo1_3Kingaku1_2x1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_3Kingaku1_2x1.Appearance = Appearance7
        Me.lblFhyo1_3Kingaku1_2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku1_2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku1_2x1.JustifyFull = True
        Me.lblFhyo1_3Kingaku1_2x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku1_2x1.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku1_2x1.Location = New System.Drawing.Point(25, 82)
        Me.lblFhyo1_3Kingaku1_2x1.Name = "lblFhyo1_3Kingaku1_2x1"
        Me.lblFhyo1_3Kingaku1_2x1.Size = New System.Drawing.Size(131, 21)
        Me.lblFhyo1_3Kingaku1_2x1.TabIndex = 907
        Me.lblFhyo1_3Kingaku1_2x1.Text = "特定課税仕入れに"
        '
        'lblFhyo1_3Kingaku1_1x2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku1_1x2.Appearance = Appearance9
        Me.lblFhyo1_3Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo1_3Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_3Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo1_3Kingaku1_1x2.Location = New System.Drawing.Point(24, 64)
        Me.lblFhyo1_3Kingaku1_1x2.Name = "lblFhyo1_3Kingaku1_1x2"
        Me.lblFhyo1_3Kingaku1_1x2.Size = New System.Drawing.Size(131, 15)
        Me.lblFhyo1_3Kingaku1_1x2.TabIndex = 906
        Me.lblFhyo1_3Kingaku1_1x2.Text = "の対価の額"
        '
        'lblFhyo1_3Kingaku1Uchiwake
        '
        Me.lblFhyo1_3Kingaku1Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku1Uchiwake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo1_3Kingaku1Uchiwake.IsVertical = True
        Me.lblFhyo1_3Kingaku1Uchiwake.Location = New System.Drawing.Point(2, 42)
        Me.lblFhyo1_3Kingaku1Uchiwake.Name = "lblFhyo1_3Kingaku1Uchiwake"
        Me.lblFhyo1_3Kingaku1Uchiwake.Size = New System.Drawing.Size(17, 79)
        Me.lblFhyo1_3Kingaku1Uchiwake.TabIndex = 905
        Me.lblFhyo1_3Kingaku1Uchiwake.TabStop = False
        Me.lblFhyo1_3Kingaku1Uchiwake.Text = "①の内訳"
        Me.lblFhyo1_3Kingaku1Uchiwake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(23, 41)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine54.TabIndex = 904
        Me.JalnorexLine54.TabStop = False
        '
        'txtFhyo1_3Kingaku2C
        '
        Me.txtFhyo1_3Kingaku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku2C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1_3Kingaku2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku2C.Location = New System.Drawing.Point(638, 128)
        Me.txtFhyo1_3Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku2C.Name = "txtFhyo1_3Kingaku2C"
        Me.txtFhyo1_3Kingaku2C.ReadOnly = True
        Me.txtFhyo1_3Kingaku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku2C.TabIndex = 10
        Me.txtFhyo1_3Kingaku2C.TabStop = False
        Me.txtFhyo1_3Kingaku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku2C.Value = Nothing
        '
        'txtFhyo1_3Kingaku2B
        '
        Me.txtFhyo1_3Kingaku2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1_3Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku2B.Location = New System.Drawing.Point(423, 129)
        Me.txtFhyo1_3Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku2B.Name = "txtFhyo1_3Kingaku2B"
        Me.txtFhyo1_3Kingaku2B.ReadOnly = True
        Me.txtFhyo1_3Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku2B.TabIndex = 9
        Me.txtFhyo1_3Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku2B.Value = Nothing
        '
        'txtFhyo1_3Kingaku2A
        '
        Me.txtFhyo1_3Kingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1_3Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku2A.Location = New System.Drawing.Point(208, 129)
        Me.txtFhyo1_3Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku2A.Name = "txtFhyo1_3Kingaku2A"
        Me.txtFhyo1_3Kingaku2A.ReadOnly = True
        Me.txtFhyo1_3Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_3Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku2A.TabIndex = 8
        Me.txtFhyo1_3Kingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_3Kingaku2A.Value = Nothing
        '
        'lblFhyo1_3Kingaku2No
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo1_3Kingaku2No.Appearance = Appearance10
        Me.lblFhyo1_3Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_3Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_3Kingaku2No.Location = New System.Drawing.Point(159, 124)
        Me.lblFhyo1_3Kingaku2No.Name = "lblFhyo1_3Kingaku2No"
        Me.lblFhyo1_3Kingaku2No.Size = New System.Drawing.Size(18, 35)
        Me.lblFhyo1_3Kingaku2No.TabIndex = 903
    End Sub

End Class
