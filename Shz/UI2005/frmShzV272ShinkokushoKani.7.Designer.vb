Partial Class frmShzV272ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以降のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtKazeiUriage3Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage3Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage3Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage3Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage3Kingaku.Location = New System.Drawing.Point(103, 227)
        Me.txtKazeiUriage3Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage3Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage3Kingaku.Name = "txtKazeiUriage3Kingaku"
        Me.txtKazeiUriage3Kingaku.ReadOnly = True
        Me.txtKazeiUriage3Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKazeiUriage3Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage3Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Kingaku.TabIndex = 12
        Me.txtKazeiUriage3Kingaku.Value = Nothing
        '
        'lblSenYen3
        '
        appearance162.BorderColor = System.Drawing.Color.Black
        appearance162.TextHAlignAsString = "Right"
        appearance162.TextVAlignAsString = "Middle"
        Me.lblSenYen3.Appearance = appearance162
        Me.lblSenYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen3.JustifyPaddingLeft = 10
        Me.lblSenYen3.JustifyPaddingRight = 10
        Me.lblSenYen3.Location = New System.Drawing.Point(96, 225)
        Me.lblSenYen3.Name = "lblSenYen3"
        Me.lblSenYen3.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen3.TabIndex = 1419
        Me.lblSenYen3.Text = "千円"
        '
        'txtKazeiUriage2Kingaku
        '
        Me.txtKazeiUriage2Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage2Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage2Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage2Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage2Kingaku.Location = New System.Drawing.Point(103, 203)
        Me.txtKazeiUriage2Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage2Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage2Kingaku.Name = "txtKazeiUriage2Kingaku"
        Me.txtKazeiUriage2Kingaku.ReadOnly = True
        Me.txtKazeiUriage2Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKazeiUriage2Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage2Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Kingaku.TabIndex = 11
        Me.txtKazeiUriage2Kingaku.Value = Nothing
        '
        'lblSenYen2
        '
        appearance163.BorderColor = System.Drawing.Color.Black
        appearance163.TextHAlignAsString = "Right"
        appearance163.TextVAlignAsString = "Middle"
        Me.lblSenYen2.Appearance = appearance163
        Me.lblSenYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen2.JustifyPaddingLeft = 10
        Me.lblSenYen2.JustifyPaddingRight = 10
        Me.lblSenYen2.Location = New System.Drawing.Point(96, 201)
        Me.lblSenYen2.Name = "lblSenYen2"
        Me.lblSenYen2.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen2.TabIndex = 1418
        Me.lblSenYen2.Text = "千円"
        '
        'txtKazeiUriage6Kingaku
        '
        Me.txtKazeiUriage6Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage6Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage6Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage6Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage6Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage6Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage6Kingaku.Location = New System.Drawing.Point(103, 299)
        Me.txtKazeiUriage6Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage6Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage6Kingaku.Name = "txtKazeiUriage6Kingaku"
        Me.txtKazeiUriage6Kingaku.ReadOnly = True
        Me.txtKazeiUriage6Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKazeiUriage6Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage6Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Kingaku.TabIndex = 15
        Me.txtKazeiUriage6Kingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage6Kingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriage6Kingaku.Value = Nothing
        '
        'lblSenYen6
        '
        appearance164.BorderColor = System.Drawing.Color.Black
        appearance164.TextHAlignAsString = "Right"
        appearance164.TextVAlignAsString = "Middle"
        Me.lblSenYen6.Appearance = appearance164
        Me.lblSenYen6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen6.JustifyPaddingLeft = 10
        Me.lblSenYen6.JustifyPaddingRight = 10
        Me.lblSenYen6.Location = New System.Drawing.Point(96, 297)
        Me.lblSenYen6.Name = "lblSenYen6"
        Me.lblSenYen6.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen6.TabIndex = 1417
        Me.lblSenYen6.Text = "千円"
        '
        'txtKazeiUriage1Kingaku
        '
        Me.txtKazeiUriage1Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage1Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage1Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage1Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage1Kingaku.Location = New System.Drawing.Point(103, 179)
        Me.txtKazeiUriage1Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage1Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage1Kingaku.Name = "txtKazeiUriage1Kingaku"
        Me.txtKazeiUriage1Kingaku.ReadOnly = True
        Me.txtKazeiUriage1Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.ClearAdditionalValue, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKazeiUriage1Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage1Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Kingaku.TabIndex = 10
        Me.txtKazeiUriage1Kingaku.Value = Nothing
        '
        'lblSenYen1
        '
        appearance165.BorderColor = System.Drawing.Color.Black
        appearance165.TextHAlignAsString = "Right"
        appearance165.TextVAlignAsString = "Middle"
        Me.lblSenYen1.Appearance = appearance165
        Me.lblSenYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen1.JustifyPaddingLeft = 10
        Me.lblSenYen1.JustifyPaddingRight = 10
        Me.lblSenYen1.Location = New System.Drawing.Point(96, 177)
        Me.lblSenYen1.Name = "lblSenYen1"
        Me.lblSenYen1.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen1.TabIndex = 1416
        Me.lblSenYen1.Text = "千円"
        '
        'txtKozaBango
        '
        Me.txtKozaBango.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKozaBango.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaBango.Format = "9"
        Me.txtKozaBango.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKozaBango.Location = New System.Drawing.Point(217, 594)
        Me.txtKozaBango.MaxLength = 10
        Me.txtKozaBango.Name = "txtKozaBango"
        Me.txtKozaBango.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKozaBango.Size = New System.Drawing.Size(86, 21)
        Me.txtKozaBango.TabIndex = 37
        Me.txtKozaBango.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rounded
        Me.JalnorexLine65.Location = New System.Drawing.Point(252, 322)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine65.TabIndex = 1404
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rounded
        Me.JalnorexLine64.Location = New System.Drawing.Point(252, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine64.TabIndex = 1366
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rounded
        Me.JalnorexLine63.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine63.TabIndex = 1403
        Me.JalnorexLine63.TabStop = False
        '
        'lblKampuKinyu2
        '
        appearance166.BorderColor = System.Drawing.Color.Black
        appearance166.TextHAlignAsString = "Center"
        appearance166.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu2.Appearance = appearance166
        Me.lblKampuKinyu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu2.JustifyPaddingLeft = 10
        Me.lblKampuKinyu2.JustifyPaddingRight = 10
        Me.lblKampuKinyu2.Location = New System.Drawing.Point(19, 550)
        Me.lblKampuKinyu2.Name = "lblKampuKinyu2"
        Me.lblKampuKinyu2.Size = New System.Drawing.Size(12, 101)
        Me.lblKampuKinyu2.TabIndex = 1400
        Me.lblKampuKinyu2.Text = "する金融機関等"
        '
        'lblKampuKinyu1
        '
        appearance167.BorderColor = System.Drawing.Color.Black
        appearance167.TextHAlignAsString = "Center"
        appearance167.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu1.Appearance = appearance167
        Me.lblKampuKinyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu1.JustifyPaddingLeft = 10
        Me.lblKampuKinyu1.JustifyPaddingRight = 10
        Me.lblKampuKinyu1.Location = New System.Drawing.Point(8, 550)
        Me.lblKampuKinyu1.Name = "lblKampuKinyu1"
        Me.lblKampuKinyu1.Size = New System.Drawing.Size(11, 112)
        Me.lblKampuKinyu1.TabIndex = 1266
        Me.lblKampuKinyu1.Text = "還付を受けようと"
        '
        'lblKampuKinyu3
        '
        appearance168.BorderColor = System.Drawing.Color.Black
        appearance168.TextHAlignAsString = "Center"
        appearance168.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu3.Appearance = appearance168
        Me.lblKampuKinyu3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKampuKinyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu3.Location = New System.Drawing.Point(5, 539)
        Me.lblKampuKinyu3.Name = "lblKampuKinyu3"
        Me.lblKampuKinyu3.Size = New System.Drawing.Size(26, 136)
        Me.lblKampuKinyu3.TabIndex = 1402
        '
        'txtYubinkyokuName
        '
        Me.txtYubinkyokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyokuName.Location = New System.Drawing.Point(149, 651)
        Me.txtYubinkyokuName.MaxLength = 24
        Me.txtYubinkyokuName.Name = "txtYubinkyokuName"
        Me.txtYubinkyokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtYubinkyokuName.Size = New System.Drawing.Size(198, 21)
        Me.txtYubinkyokuName.TabIndex = 340
        Me.txtYubinkyokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblYubinkyokuName2
        '
        appearance169.BorderColor = System.Drawing.Color.Black
        appearance169.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName2.Appearance = appearance169
        Me.lblYubinkyokuName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName2.JustifyPaddingLeft = 5
        Me.lblYubinkyokuName2.JustifyPaddingRight = 5
        Me.lblYubinkyokuName2.Location = New System.Drawing.Point(146, 647)
        Me.lblYubinkyokuName2.Name = "lblYubinkyokuName2"
        Me.lblYubinkyokuName2.Size = New System.Drawing.Size(204, 28)
        Me.lblYubinkyokuName2.TabIndex = 1401
        '
        'lblZeimushoSeiri3
        '
        appearance170.BorderColor = System.Drawing.Color.Black
        appearance170.TextHAlignAsString = "Center"
        appearance170.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri3.Appearance = appearance170
        Me.lblZeimushoSeiri3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri3.JustifyPaddingLeft = 5
        Me.lblZeimushoSeiri3.JustifyPaddingRight = 5
        Me.lblZeimushoSeiri3.Location = New System.Drawing.Point(288, 674)
        Me.lblZeimushoSeiri3.Name = "lblZeimushoSeiri3"
        Me.lblZeimushoSeiri3.Size = New System.Drawing.Size(62, 25)
        Me.lblZeimushoSeiri3.TabIndex = 1399
        '
        'lblZeimushoSeiri2
        '
        appearance171.BorderColor = System.Drawing.Color.Black
        appearance171.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri2.Appearance = appearance171
        Me.lblZeimushoSeiri2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri2.JustifyPaddingLeft = 5
        Me.lblZeimushoSeiri2.JustifyPaddingRight = 5
        Me.lblZeimushoSeiri2.Location = New System.Drawing.Point(116, 674)
        Me.lblZeimushoSeiri2.Name = "lblZeimushoSeiri2"
        Me.lblZeimushoSeiri2.Size = New System.Drawing.Size(173, 25)
        Me.lblZeimushoSeiri2.TabIndex = 1398
        '
        'lblZeimushoSeiri1
        '
        appearance172.BorderColor = System.Drawing.Color.Black
        appearance172.TextHAlignAsString = "Center"
        appearance172.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri1.Appearance = appearance172
        Me.lblZeimushoSeiri1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri1.Location = New System.Drawing.Point(5, 674)
        Me.lblZeimushoSeiri1.Name = "lblZeimushoSeiri1"
        Me.lblZeimushoSeiri1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZeimushoSeiri1.Size = New System.Drawing.Size(112, 25)
        Me.lblZeimushoSeiri1.TabIndex = 1397
        Me.lblZeimushoSeiri1.Text = "※税務署整理欄"
        '
        'txtYokinNo2
        '
        Me.txtYokinNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo2.Format = "aA9"
        Me.txtYokinNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo2.Location = New System.Drawing.Point(250, 623)
        Me.txtYokinNo2.MaxLength = 8
        Me.txtYokinNo2.Name = "txtYokinNo2"
        Me.txtYokinNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtYokinNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtYokinNo2.TabIndex = 39
        Me.txtYokinNo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtYokinNo1
        '
        Me.txtYokinNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo1.Format = "aA9"
        Me.txtYokinNo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo1.Location = New System.Drawing.Point(173, 623)
        Me.txtYokinNo1.MaxLength = 5
        Me.txtYokinNo1.Name = "txtYokinNo1"
        Me.txtYokinNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtYokinNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtYokinNo1.TabIndex = 38
        Me.txtYokinNo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rounded
        Me.JalnorexLine60.Location = New System.Drawing.Point(318, 322)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine60.TabIndex = 1395
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rounded
        Me.JalnorexLine59.Location = New System.Drawing.Point(282, 322)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine59.TabIndex = 1394
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rounded
        Me.JalnorexLine54.Location = New System.Drawing.Point(282, 2)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine54.TabIndex = 1365
        Me.JalnorexLine54.TabStop = False
        '
        'lblHaifun
        '
        appearance173.TextHAlignAsString = "Center"
        appearance173.TextVAlignAsString = "Bottom"
        Me.lblHaifun.Appearance = appearance173
        Me.lblHaifun.AutoSize = True
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.Location = New System.Drawing.Point(222, 625)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(21, 17)
        Me.lblHaifun.TabIndex = 1389
        Me.lblHaifun.Text = "－"
        '
        'chkTokureiMuko
        '
        appearance174.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance174.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance174.FontData.SizeInPoints = 11.0!
        appearance174.TextHAlignAsString = "Right"
        appearance174.TextVAlignAsString = "Middle"
        Me.chkTokureiMuko.Appearance = appearance174
        Me.chkTokureiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.Location = New System.Drawing.Point(295, 124)
        Me.chkTokureiMuko.Name = "chkTokureiMuko"
        Me.chkTokureiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiMuko.TabIndex = 9
        Me.chkTokureiMuko.Text = "無"
        '
        'chkTokureiYuko
        '
        appearance175.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance175.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance175.FontData.SizeInPoints = 11.0!
        appearance175.TextHAlignAsString = "Right"
        appearance175.TextVAlignAsString = "Middle"
        Me.chkTokureiYuko.Appearance = appearance175
        Me.chkTokureiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.Location = New System.Drawing.Point(228, 124)
        Me.chkTokureiYuko.Name = "chkTokureiYuko"
        Me.chkTokureiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiYuko.TabIndex = 8
        Me.chkTokureiYuko.Text = "有"
        '
        'chkGenkinShugiMuko
        '
        appearance176.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance176.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance176.FontData.SizeInPoints = 11.0!
        appearance176.TextHAlignAsString = "Right"
        appearance176.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiMuko.Appearance = appearance176
        Me.chkGenkinShugiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.Location = New System.Drawing.Point(295, 95)
        Me.chkGenkinShugiMuko.Name = "chkGenkinShugiMuko"
        Me.chkGenkinShugiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiMuko.TabIndex = 7
        Me.chkGenkinShugiMuko.Text = "無"
        '
        'chkGenkinShugiYuko
        '
        appearance177.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance177.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance177.FontData.SizeInPoints = 11.0!
        appearance177.TextHAlignAsString = "Right"
        appearance177.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiYuko.Appearance = appearance177
        Me.chkGenkinShugiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.Location = New System.Drawing.Point(228, 95)
        Me.chkGenkinShugiYuko.Name = "chkGenkinShugiYuko"
        Me.chkGenkinShugiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiYuko.TabIndex = 6
        Me.chkGenkinShugiYuko.Text = "有"
        '
        'chkKojiShinkoKijunMuko
        '
        appearance178.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance178.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance178.FontData.SizeInPoints = 11.0!
        appearance178.TextHAlignAsString = "Right"
        appearance178.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunMuko.Appearance = appearance178
        Me.chkKojiShinkoKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.Location = New System.Drawing.Point(295, 66)
        Me.chkKojiShinkoKijunMuko.Name = "chkKojiShinkoKijunMuko"
        Me.chkKojiShinkoKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunMuko.TabIndex = 5
        Me.chkKojiShinkoKijunMuko.Text = "無"
        '
        'chkKojiShinkoKijunYuko
        '
        appearance179.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance179.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance179.FontData.SizeInPoints = 11.0!
        appearance179.TextHAlignAsString = "Right"
        appearance179.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunYuko.Appearance = appearance179
        Me.chkKojiShinkoKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.Location = New System.Drawing.Point(228, 66)
        Me.chkKojiShinkoKijunYuko.Name = "chkKojiShinkoKijunYuko"
        Me.chkKojiShinkoKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunYuko.TabIndex = 4
        Me.chkKojiShinkoKijunYuko.Text = "有"
        '
        'chkNobebaraiKijunMuko
        '
        appearance180.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance180.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance180.FontData.SizeInPoints = 11.0!
        appearance180.TextHAlignAsString = "Right"
        appearance180.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunMuko.Appearance = appearance180
        Me.chkNobebaraiKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.Location = New System.Drawing.Point(295, 37)
        Me.chkNobebaraiKijunMuko.Name = "chkNobebaraiKijunMuko"
        Me.chkNobebaraiKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunMuko.TabIndex = 3
        Me.chkNobebaraiKijunMuko.Text = "無"
    End Sub

End Class
