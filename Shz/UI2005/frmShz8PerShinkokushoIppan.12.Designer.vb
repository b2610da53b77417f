Partial Public Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'txtKazeiHyojun4PKingaku
        '
        Me.txtKazeiHyojun4PKingaku.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine63.Location = New System.Drawing.Point(88, 321)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(118, 28)
        Me.JalnorexLine63.TabIndex = 1451
        Me.JalnorexLine63.TabStop = False
        '
        'txtShohizei3PKingaku
        '
        Me.txtShohizei3PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShohizei3PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtShohizei3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei3PKingaku.Location = New System.Drawing.Point(209, 297)
        Me.txtShohizei3PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei3PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei3PKingaku.Name = "txtShohizei3PKingaku"
        Me.txtShohizei3PKingaku.ReadOnly = True
        Me.txtShohizei3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizei3PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei3PKingaku.TabIndex = 15
        Me.txtShohizei3PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShohizei3PKingaku.Value = Nothing
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine62.Location = New System.Drawing.Point(205, 294)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(145, 28)
        Me.JalnorexLine62.TabIndex = 1450
        Me.JalnorexLine62.TabStop = False
        '
        'txtKazeiHyojun3PKingaku
        '
        Me.txtKazeiHyojun3PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojun3PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojun3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKazeiHyojun3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun3PKingaku.Location = New System.Drawing.Point(92, 297)
        Me.txtKazeiHyojun3PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun3PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun3PKingaku.Name = "txtKazeiHyojun3PKingaku"
        Me.txtKazeiHyojun3PKingaku.ReadOnly = True
        Me.txtKazeiHyojun3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojun3PKingaku.Size = New System.Drawing.Size(110, 21)
        Me.txtKazeiHyojun3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun3PKingaku.TabIndex = 14
        Me.txtKazeiHyojun3PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiHyojun3PKingaku.Value = Nothing
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine61.Location = New System.Drawing.Point(88, 294)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(118, 28)
        Me.JalnorexLine61.TabIndex = 1449
        Me.JalnorexLine61.TabStop = False
        '
        'lblShohizeigaku
        '
        Appearance145.BorderColor = System.Drawing.Color.Black
        Appearance145.TextHAlignAsString = "Center"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = Appearance145
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.JustifyFull = True
        Me.lblShohizeigaku.JustifyPaddingLeft = 1
        Me.lblShohizeigaku.JustifyPaddingRight = 1
        Me.lblShohizeigaku.Location = New System.Drawing.Point(206, 268)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(112, 26)
        Me.lblShohizeigaku.TabIndex = 1237
        Me.lblShohizeigaku.Text = "消費税額"
        '
        'lblKazeiHyojungaku
        '
        Appearance146.BorderColor = System.Drawing.Color.Black
        Appearance146.TextHAlignAsString = "Center"
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojungaku.Appearance = Appearance146
        Me.lblKazeiHyojungaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojungaku.JustifyFull = True
        Me.lblKazeiHyojungaku.JustifyPaddingLeft = 1
        Me.lblKazeiHyojungaku.JustifyPaddingRight = 1
        Me.lblKazeiHyojungaku.Location = New System.Drawing.Point(89, 268)
        Me.lblKazeiHyojungaku.Name = "lblKazeiHyojungaku"
        Me.lblKazeiHyojungaku.Size = New System.Drawing.Size(83, 26)
        Me.lblKazeiHyojungaku.TabIndex = 1236
        Me.lblKazeiHyojungaku.Text = "課税標準額"
        '
        'lblBangoSpace
        '
        Appearance147.BorderColor = System.Drawing.Color.Black
        Appearance147.TextHAlignAsString = "Center"
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblBangoSpace.Appearance = Appearance147
        Me.lblBangoSpace.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBangoSpace.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBangoSpace.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBangoSpace.Location = New System.Drawing.Point(349, 235)
        Me.lblBangoSpace.Name = "lblBangoSpace"
        Me.lblBangoSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBangoSpace.Size = New System.Drawing.Size(28, 437)
        Me.lblBangoSpace.TabIndex = 1248
        '
        'txtChihoShohizeiBlankKingaku
        '
        Me.txtChihoShohizeiBlankKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShohizeiBlankKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtChihoShohizeiBlankKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShohizeiBlankKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizeiBlankKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizeiBlankKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoShohizeiBlankKingaku.Location = New System.Drawing.Point(171, 486)
        Me.txtChihoShohizeiBlankKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizeiBlankKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizeiBlankKingaku.Name = "txtChihoShohizeiBlankKingaku"
        Me.txtChihoShohizeiBlankKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoShohizeiBlankKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizeiBlankKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizeiBlankKingaku.TabIndex = 26
        Me.txtChihoShohizeiBlankKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihoShohizeiBlankKingaku.Value = Nothing
        '
        'txtShohizeiBlankKingaku
        '
        Me.txtShohizeiBlankKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeiBlankKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtShohizeiBlankKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizeiBlankKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiBlankKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeiBlankKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizeiBlankKingaku.Location = New System.Drawing.Point(209, 378)
        Me.txtShohizeiBlankKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizeiBlankKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizeiBlankKingaku.Name = "txtShohizeiBlankKingaku"
        Me.txtShohizeiBlankKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizeiBlankKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizeiBlankKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiBlankKingaku.TabIndex = 22
        Me.txtShohizeiBlankKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShohizeiBlankKingaku.Value = Nothing
        '
        'txtKazeiHyojunBlankKingaku
        '
        Me.txtKazeiHyojunBlankKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojunBlankKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKazeiHyojunBlankKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiHyojunBlankKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunBlankKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunBlankKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiHyojunBlankKingaku.Location = New System.Drawing.Point(92, 378)
        Me.txtKazeiHyojunBlankKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojunBlankKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojunBlankKingaku.Name = "txtKazeiHyojunBlankKingaku"
        Me.txtKazeiHyojunBlankKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojunBlankKingaku.Size = New System.Drawing.Size(110, 21)
        Me.txtKazeiHyojunBlankKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunBlankKingaku.TabIndex = 21
        Me.txtKazeiHyojunBlankKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiHyojunBlankKingaku.Value = Nothing
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine60.Location = New System.Drawing.Point(88, 375)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(118, 28)
        Me.JalnorexLine60.TabIndex = 1448
        Me.JalnorexLine60.TabStop = False
        '
        'txtChihoShohizeiBlankKbn
        '
        Me.txtChihoShohizeiBlankKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizeiBlankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizeiBlankKbn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChihoShohizeiBlankKbn.Location = New System.Drawing.Point(29, 486)
        Me.txtChihoShohizeiBlankKbn.MaxLength = 8
        Me.txtChihoShohizeiBlankKbn.Name = "txtChihoShohizeiBlankKbn"
        Me.txtChihoShohizeiBlankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoShohizeiBlankKbn.Size = New System.Drawing.Size(58, 21)
        Me.txtChihoShohizeiBlankKbn.TabIndex = 25
        Me.txtChihoShohizeiBlankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine54.Location = New System.Drawing.Point(27, 483)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(62, 28)
        Me.JalnorexLine54.TabIndex = 1445
        Me.JalnorexLine54.TabStop = False
        '
        'txtKazeiHyojunBlankKbn
        '
        Me.txtKazeiHyojunBlankKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunBlankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunBlankKbn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiHyojunBlankKbn.Location = New System.Drawing.Point(29, 378)
        Me.txtKazeiHyojunBlankKbn.MaxLength = 8
        Me.txtKazeiHyojunBlankKbn.Name = "txtKazeiHyojunBlankKbn"
        Me.txtKazeiHyojunBlankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojunBlankKbn.Size = New System.Drawing.Size(58, 21)
        Me.txtKazeiHyojunBlankKbn.TabIndex = 20
        Me.txtKazeiHyojunBlankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine26.Location = New System.Drawing.Point(27, 375)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(62, 28)
        Me.JalnorexLine26.TabIndex = 1444
        Me.JalnorexLine26.TabStop = False
        '
        'cboBankName
        '
        Me.cboBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.cboBankName.HighlightText = GrapeCity.Win.Input.HighlightText.Selection
        Me.cboBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboBankName.Location = New System.Drawing.Point(32, 513)
        Me.cboBankName.MaxLength = 100
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBankName.Size = New System.Drawing.Size(180, 20)
        Me.cboBankName.TabIndex = 27
        Me.cboBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboBankName.Value = ""
        '
        'lbl1718Uchiwake
        '
        Appearance149.BorderColor = System.Drawing.Color.Black
        Appearance149.TextHAlignAsString = "Center"
        Appearance149.TextVAlignAsString = "Middle"
        Me.lbl1718Uchiwake.Appearance = Appearance149
        Me.lbl1718Uchiwake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl1718Uchiwake.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl1718Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1718Uchiwake.Location = New System.Drawing.Point(2, 402)
        Me.lbl1718Uchiwake.Name = "lbl1718Uchiwake"
        Me.lbl1718Uchiwake.Size = New System.Drawing.Size(26, 109)
        Me.lbl1718Uchiwake.TabIndex = 1438
        Me.lbl1718Uchiwake.Text = "⑰又は⑱の内訳"
        '
        'lblUchiwakeKbn63P
        '
        Appearance150.BorderColor = System.Drawing.Color.Black
        Appearance150.TextHAlignAsString = "Center"
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn63P.Appearance = Appearance150
        Me.lblUchiwakeKbn63P.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn63P.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn63P.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn63P.JustifyFull = True
        Me.lblUchiwakeKbn63P.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn63P.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn63P.Location = New System.Drawing.Point(27, 456)
        Me.lblUchiwakeKbn63P.Name = "lblUchiwakeKbn63P"
        Me.lblUchiwakeKbn63P.Size = New System.Drawing.Size(62, 28)
        Me.lblUchiwakeKbn63P.TabIndex = 1433
        Me.lblUchiwakeKbn63P.Text = "６.３％分"
        '
        'lblYen3
        '
        Appearance151.BorderColor = System.Drawing.Color.Black
        Appearance151.TextHAlignAsString = "Right"
        Appearance151.TextVAlignAsString = "Bottom"
        Me.lblYen3.Appearance = Appearance151
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.JustifyPaddingLeft = 10
        Me.lblYen3.JustifyPaddingRight = 10
        Me.lblYen3.Location = New System.Drawing.Point(88, 402)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(262, 29)
        Me.lblYen3.TabIndex = 1431
        Me.lblYen3.Text = "円"
        '
        'lblUchiwakeKbn4P2
        '
        Appearance152.BorderColor = System.Drawing.Color.Black
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn4P2.Appearance = Appearance152
        Me.lblUchiwakeKbn4P2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn4P2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn4P2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn4P2.JustifyFull = True
        Me.lblUchiwakeKbn4P2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn4P2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn4P2.Location = New System.Drawing.Point(27, 429)
        Me.lblUchiwakeKbn4P2.Name = "lblUchiwakeKbn4P2"
        Me.lblUchiwakeKbn4P2.Size = New System.Drawing.Size(62, 28)
        Me.lblUchiwakeKbn4P2.TabIndex = 1430
        Me.lblUchiwakeKbn4P2.Text = "４％分"
        '
        'lblUchiwakeKbn2
        '
        Appearance153.BorderColor = System.Drawing.Color.Black
        Appearance153.TextHAlignAsString = "Center"
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn2.Appearance = Appearance153
        Me.lblUchiwakeKbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn2.JustifyFull = True
        Me.lblUchiwakeKbn2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn2.Location = New System.Drawing.Point(27, 402)
        Me.lblUchiwakeKbn2.Name = "lblUchiwakeKbn2"
        Me.lblUchiwakeKbn2.Size = New System.Drawing.Size(62, 29)
        Me.lblUchiwakeKbn2.TabIndex = 1428
        Me.lblUchiwakeKbn2.Text = "区分"
        '
        'lblUchiwakeKbn63P1
        '
        Appearance154.BorderColor = System.Drawing.Color.Black
        Appearance154.TextHAlignAsString = "Center"
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn63P1.Appearance = Appearance154
        Me.lblUchiwakeKbn63P1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn63P1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn63P1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn63P1.JustifyFull = True
        Me.lblUchiwakeKbn63P1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn63P1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn63P1.Location = New System.Drawing.Point(27, 348)
        Me.lblUchiwakeKbn63P1.Name = "lblUchiwakeKbn63P1"
        Me.lblUchiwakeKbn63P1.Size = New System.Drawing.Size(62, 28)
        Me.lblUchiwakeKbn63P1.TabIndex = 1420
        Me.lblUchiwakeKbn63P1.Text = "６.３％分"
        '
        'lblUchiwakeKbn1
        '
        Appearance155.BorderColor = System.Drawing.Color.Black
        Appearance155.TextHAlignAsString = "Center"
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn1.Appearance = Appearance155
        Me.lblUchiwakeKbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn1.JustifyFull = True
        Me.lblUchiwakeKbn1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn1.Location = New System.Drawing.Point(27, 267)
        Me.lblUchiwakeKbn1.Name = "lblUchiwakeKbn1"
        Me.lblUchiwakeKbn1.Size = New System.Drawing.Size(62, 28)
        Me.lblUchiwakeKbn1.TabIndex = 1419
        Me.lblUchiwakeKbn1.Text = "区分"
        '
        'lblIgai
        '
        Appearance156.BorderColor = System.Drawing.Color.Black
        Appearance156.TextHAlignAsString = "Center"
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblIgai.Appearance = Appearance156
        Me.lblIgai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIgai.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIgai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIgai.JustifyFull = True
        Me.lblIgai.JustifyPaddingLeft = 10
        Me.lblIgai.JustifyPaddingRight = 10
        Me.lblIgai.Location = New System.Drawing.Point(53, 206)
        Me.lblIgai.Name = "lblIgai"
        Me.lblIgai.Size = New System.Drawing.Size(164, 30)
        Me.lblIgai.TabIndex = 1418
        Me.lblIgai.Text = "上記以外"
        '
        'lbl5Over95Under3
        '
        Appearance157.BorderColor = System.Drawing.Color.Black
        Appearance157.TextHAlignAsString = "Center"
        Appearance157.TextVAlignAsString = "Middle"
        Me.lbl5Over95Under3.Appearance = Appearance157
        Me.lbl5Over95Under3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5Over95Under3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl5Over95Under3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5Over95Under3.JustifyPaddingLeft = 10
        Me.lbl5Over95Under3.JustifyPaddingRight = 10
        Me.lbl5Over95Under3.Location = New System.Drawing.Point(53, 148)
        Me.lbl5Over95Under3.Name = "lbl5Over95Under3"
        Me.lbl5Over95Under3.Size = New System.Drawing.Size(164, 59)
        Me.lbl5Over95Under3.TabIndex = 1417
        '
        'lblKeisan9
        '
        Appearance158.TextHAlignAsString = "Center"
        Appearance158.TextVAlignAsString = "Middle"
        Me.lblKeisan9.Appearance = Appearance158
        Me.lblKeisan9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan9.Location = New System.Drawing.Point(41, 218)
        Me.lblKeisan9.Name = "lblKeisan9"
        Me.lblKeisan9.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan9.TabIndex = 1412
        Me.lblKeisan9.Text = "法"
        '
        'lblKeisan8
        '
        Appearance159.TextHAlignAsString = "Center"
        Appearance159.TextVAlignAsString = "Middle"
        Me.lblKeisan8.Appearance = Appearance159
        Me.lblKeisan8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan8.Location = New System.Drawing.Point(41, 197)
        Me.lblKeisan8.Name = "lblKeisan8"
        Me.lblKeisan8.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan8.TabIndex = 1411
        Me.lblKeisan8.Text = "方"
        '
        'lblKeisan7
        '
        Appearance160.TextHAlignAsString = "Center"
        Appearance160.TextVAlignAsString = "Middle"
        Me.lblKeisan7.Appearance = Appearance160
        Me.lblKeisan7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan7.Location = New System.Drawing.Point(41, 176)
        Me.lblKeisan7.Name = "lblKeisan7"
        Me.lblKeisan7.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan7.TabIndex = 1410
        Me.lblKeisan7.Text = "算"
        '
        'lblKeisan6
        '
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblKeisan6.Appearance = Appearance161
        Me.lblKeisan6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan6.Location = New System.Drawing.Point(41, 155)
        Me.lblKeisan6.Name = "lblKeisan6"
        Me.lblKeisan6.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan6.TabIndex = 1409
        Me.lblKeisan6.Text = "計"
        '
        'lblKeisan5
        '
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblKeisan5.Appearance = Appearance162
        Me.lblKeisan5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan5.Location = New System.Drawing.Point(29, 218)
        Me.lblKeisan5.Name = "lblKeisan5"
        Me.lblKeisan5.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan5.TabIndex = 1408
        Me.lblKeisan5.Text = "の"
        '
        'lblKeisan4
        '
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblKeisan4.Appearance = Appearance163
        Me.lblKeisan4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan4.Location = New System.Drawing.Point(29, 203)
        Me.lblKeisan4.Name = "lblKeisan4"
        Me.lblKeisan4.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan4.TabIndex = 1407
        Me.lblKeisan4.Text = "額"
        '
        'lblKeisan3
        '
        Appearance164.TextHAlignAsString = "Center"
        Appearance164.TextVAlignAsString = "Middle"
        Me.lblKeisan3.Appearance = Appearance164
        Me.lblKeisan3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan3.Location = New System.Drawing.Point(29, 187)
        Me.lblKeisan3.Name = "lblKeisan3"
        Me.lblKeisan3.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan3.TabIndex = 1406
        Me.lblKeisan3.Text = "税"
        '
        'lblKeisan2
        '
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblKeisan2.Appearance = Appearance165
        Me.lblKeisan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
