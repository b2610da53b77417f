Partial Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraCheckEditorAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraCheckEditorAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraCheckEditorAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraCheckEditorAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraCheckEditorAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraCheckEditorAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraCheckEditorAppearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKeisan
        '
        Me.lblKeisan.Size = New System.Drawing.Size(27, 88)
        Me.lblKeisan.TabIndex = 1413
        '
        'cboYokinName
        '
        Me.cboYokinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.FullColor
        Me.cboYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboYokinName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboYokinName.Location = New System.Drawing.Point(31, 564)
        Me.cboYokinName.MaxLength = 8
        Me.cboYokinName.MenuCenterEnabled = True
        Me.cboYokinName.MenuLeftEnabled = True
        Me.cboYokinName.MenuRightEnabled = True
        Me.cboYokinName.Name = "cboYokinName"
        Me.cboYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboYokinName.Size = New System.Drawing.Size(79, 21)
        Me.cboYokinName.TabIndex = 32
        Me.cboYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokinName.Value = ""
        '
        'lblKampuKinyu2
        '
        Appearance149.BorderColor = System.Drawing.Color.Black
        Appearance149.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance149.TextVAlign = Infragistics.Win.VAlign.Top
        Me.lblKampuKinyu2.Appearance = Appearance149
        Me.lblKampuKinyu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu2.JustifyPaddingLeft = 10
        Me.lblKampuKinyu2.JustifyPaddingRight = 10
        Me.lblKampuKinyu2.Location = New System.Drawing.Point(14, 537)
        Me.lblKampuKinyu2.Name = "lblKampuKinyu2"
        Me.lblKampuKinyu2.Size = New System.Drawing.Size(11, 80)
        Me.lblKampuKinyu2.TabIndex = 1387
        Me.lblKampuKinyu2.Text = "する金融機関等"
        '
        'lblKampuKinyu1
        '
        Appearance150.BorderColor = System.Drawing.Color.Black
        Appearance150.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance150.TextVAlign = Infragistics.Win.VAlign.Top
        Me.lblKampuKinyu1.Appearance = Appearance150
        Me.lblKampuKinyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu1.JustifyPaddingLeft = 10
        Me.lblKampuKinyu1.JustifyPaddingRight = 10
        Me.lblKampuKinyu1.Location = New System.Drawing.Point(3, 537)
        Me.lblKampuKinyu1.Name = "lblKampuKinyu1"
        Me.lblKampuKinyu1.Size = New System.Drawing.Size(11, 96)
        Me.lblKampuKinyu1.TabIndex = 1266
        Me.lblKampuKinyu1.Text = "還付を受けようと"
        '
        'lblKampuKinyu3
        '
        Appearance151.BorderColor = System.Drawing.Color.Black
        Appearance151.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance151.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblKampuKinyu3.Appearance = Appearance151
        Me.lblKampuKinyu3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKampuKinyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu3.Location = New System.Drawing.Point(2, 510)
        Me.lblKampuKinyu3.Name = "lblKampuKinyu3"
        Me.lblKampuKinyu3.Size = New System.Drawing.Size(26, 135)
        Me.lblKampuKinyu3.TabIndex = 1389
        '
        'lblZeimushoSeiri2
        '
        Appearance152.BorderColor = System.Drawing.Color.Black
        Appearance152.TextHAlign = Infragistics.Win.HAlign.Right
        Appearance152.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblZeimushoSeiri2.Appearance = Appearance152
        Me.lblZeimushoSeiri2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri2.JustifyPaddingLeft = 10
        Me.lblZeimushoSeiri2.JustifyPaddingRight = 10
        Me.lblZeimushoSeiri2.Location = New System.Drawing.Point(114, 644)
        Me.lblZeimushoSeiri2.Name = "lblZeimushoSeiri2"
        Me.lblZeimushoSeiri2.Size = New System.Drawing.Size(170, 28)
        Me.lblZeimushoSeiri2.TabIndex = 1388
        '
        'lblZeimushoSeiri3
        '
        Appearance153.BorderColor = System.Drawing.Color.Black
        Appearance153.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance153.TextVAlign = Infragistics.Win.VAlign.Top
        Me.lblZeimushoSeiri3.Appearance = Appearance153
        Me.lblZeimushoSeiri3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri3.JustifyFull = True
        Me.lblZeimushoSeiri3.Location = New System.Drawing.Point(277, 644)
        Me.lblZeimushoSeiri3.Name = "lblZeimushoSeiri3"
        Me.lblZeimushoSeiri3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZeimushoSeiri3.Size = New System.Drawing.Size(73, 28)
        Me.lblZeimushoSeiri3.TabIndex = 1386
        '
        'lblYokinNo
        '
        Appearance154.BorderColor = System.Drawing.Color.Black
        Appearance154.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance154.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblYokinNo.Appearance = Appearance154
        Me.lblYokinNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo.Location = New System.Drawing.Point(27, 588)
        Me.lblYokinNo.Name = "lblYokinNo"
        Me.lblYokinNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYokinNo.Size = New System.Drawing.Size(114, 29)
        Me.lblYokinNo.TabIndex = 1289
        Me.lblYokinNo.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"
        '
        'lblYubinkyokuName1
        '
        Appearance155.BorderColor = System.Drawing.Color.Black
        Appearance155.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance155.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblYubinkyokuName1.Appearance = Appearance155
        Me.lblYubinkyokuName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName1.JustifyFull = True
        Me.lblYubinkyokuName1.JustifyPaddingLeft = 10
        Me.lblYubinkyokuName1.JustifyPaddingRight = 10
        Me.lblYubinkyokuName1.Location = New System.Drawing.Point(22, 616)
        Me.lblYubinkyokuName1.Name = "lblYubinkyokuName1"
        Me.lblYubinkyokuName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYubinkyokuName1.Size = New System.Drawing.Size(119, 29)
        Me.lblYubinkyokuName1.TabIndex = 1385
        Me.lblYubinkyokuName1.Text = "郵便局名等"
        '
        'lblZeimushoSeiri1
        '
        Appearance156.BorderColor = System.Drawing.Color.Black
        Appearance156.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance156.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblZeimushoSeiri1.Appearance = Appearance156
        Me.lblZeimushoSeiri1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri1.Location = New System.Drawing.Point(2, 644)
        Me.lblZeimushoSeiri1.Name = "lblZeimushoSeiri1"
        Me.lblZeimushoSeiri1.Size = New System.Drawing.Size(113, 28)
        Me.lblZeimushoSeiri1.TabIndex = 1384
        Me.lblZeimushoSeiri1.Text = "※税務署整理欄"
        '
        'txtYokinNo1
        '
        Me.txtYokinNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo1.Format = "aA9"
        Me.txtYokinNo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo1.Location = New System.Drawing.Point(174, 592)
        Me.txtYokinNo1.MaxLength = 5
        Me.txtYokinNo1.Name = "txtYokinNo1"
        Me.txtYokinNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokinNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtYokinNo1.TabIndex = 34
        Me.txtYokinNo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYokinNo2
        '
        Me.txtYokinNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo2.Format = "aA9"
        Me.txtYokinNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo2.Location = New System.Drawing.Point(246, 592)
        Me.txtYokinNo2.MaxLength = 8
        Me.txtYokinNo2.Name = "txtYokinNo2"
        Me.txtYokinNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokinNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtYokinNo2.TabIndex = 35
        Me.txtYokinNo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHaifun
        '
        Appearance157.BorderColor = System.Drawing.Color.Black
        Appearance157.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance157.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblHaifun.Appearance = Appearance157
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.JustifyPaddingLeft = 10
        Me.lblHaifun.JustifyPaddingRight = 10
        Me.lblHaifun.Location = New System.Drawing.Point(218, 599)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(31, 9)
        Me.lblHaifun.TabIndex = 1383
        Me.lblHaifun.Text = "－"
        '
        'txtKozaBango
        '
        Me.txtKozaBango.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKozaBango.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaBango.Format = "9"
        Me.txtKozaBango.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKozaBango.Location = New System.Drawing.Point(219, 564)
        Me.txtKozaBango.MaxLength = 10
        Me.txtKozaBango.Name = "txtKozaBango"
        Me.txtKozaBango.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKozaBango.Size = New System.Drawing.Size(86, 21)
        Me.txtKozaBango.TabIndex = 33
        Me.txtKozaBango.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblBango31
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblBango31.Appearance = Appearance1
        Me.lblBango31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango31.Location = New System.Drawing.Point(349, 148)
        Me.lblBango31.Name = "lblBango31"
        Me.lblBango31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango31.Size = New System.Drawing.Size(28, 91)
        Me.lblBango31.TabIndex = 1233
        Me.lblBango31.Text = "41"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine27.Location = New System.Drawing.Point(254, 2)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine27.TabIndex = 1375
        Me.JalnorexLine27.TabStop = False
        '
        'optKoujoZeigakuCalc3
        '
        Me.optKoujoZeigakuCalc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKoujoZeigakuCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKoujoZeigakuCalc3.Location = New System.Drawing.Point(230, 212)
        Me.optKoujoZeigakuCalc3.Name = "optKoujoZeigakuCalc3"
        Me.optKoujoZeigakuCalc3.Size = New System.Drawing.Size(116, 21)
        Me.optKoujoZeigakuCalc3.TabIndex = 12
        Me.optKoujoZeigakuCalc3.Text = "全 額 控 除"
        Me.optKoujoZeigakuCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optKoujoZeigakuCalc3.UseVisualStyleBackColor = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizaontalLine
        Me.JalnorexLine46.Location = New System.Drawing.Point(216, 206)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(133, 1)
        Me.JalnorexLine46.TabIndex = 1382
        Me.JalnorexLine46.TabStop = False
        '
        'optKoujoZeigakuCalc2
        '
        Me.optKoujoZeigakuCalc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKoujoZeigakuCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKoujoZeigakuCalc2.Location = New System.Drawing.Point(230, 178)
        Me.optKoujoZeigakuCalc2.Name = "optKoujoZeigakuCalc2"
        Me.optKoujoZeigakuCalc2.Size = New System.Drawing.Size(116, 31)
        Me.optKoujoZeigakuCalc2.TabIndex = 11
        Me.optKoujoZeigakuCalc2.Text = "一 括 比 例 配 分 方 式"
        Me.optKoujoZeigakuCalc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optKoujoZeigakuCalc2.UseVisualStyleBackColor = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizaontalLine
        Me.JalnorexLine45.Location = New System.Drawing.Point(216, 177)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(133, 1)
        Me.JalnorexLine45.TabIndex = 1381
        Me.JalnorexLine45.TabStop = False
        '
        'optKoujoZeigakuCalc1
        '
        Me.optKoujoZeigakuCalc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKoujoZeigakuCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKoujoZeigakuCalc1.Location = New System.Drawing.Point(230, 149)
        Me.optKoujoZeigakuCalc1.Name = "optKoujoZeigakuCalc1"
        Me.optKoujoZeigakuCalc1.Size = New System.Drawing.Size(116, 31)
        Me.optKoujoZeigakuCalc1.TabIndex = 10
        Me.optKoujoZeigakuCalc1.Text = "個 別 対 応 方 　　　式"
        Me.optKoujoZeigakuCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optKoujoZeigakuCalc1.UseVisualStyleBackColor = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine29.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 148)
        Me.JalnorexLine29.TabIndex = 1377
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine28.Location = New System.Drawing.Point(284, 2)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 150)
        Me.JalnorexLine28.TabIndex = 1376
        Me.JalnorexLine28.TabStop = False
        '
        'chkTokureiMuko
        '
        UltraCheckEditorAppearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance1.FontData.SizeInPoints = 11.0!
        UltraCheckEditorAppearance1.TextHAlign = Infragistics.Win.HAlign.Right
        UltraCheckEditorAppearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkTokureiMuko.Appearance = UltraCheckEditorAppearance1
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
        UltraCheckEditorAppearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance2.FontData.SizeInPoints = 11.0!
        UltraCheckEditorAppearance2.TextHAlign = Infragistics.Win.HAlign.Right
        UltraCheckEditorAppearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkTokureiYuko.Appearance = UltraCheckEditorAppearance2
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
        UltraCheckEditorAppearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance3.FontData.SizeInPoints = 11.0!
        UltraCheckEditorAppearance3.TextHAlign = Infragistics.Win.HAlign.Right
        UltraCheckEditorAppearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkGenkinShugiMuko.Appearance = UltraCheckEditorAppearance3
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
        UltraCheckEditorAppearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance4.FontData.SizeInPoints = 11.0!
        UltraCheckEditorAppearance4.TextHAlign = Infragistics.Win.HAlign.Right
        UltraCheckEditorAppearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkGenkinShugiYuko.Appearance = UltraCheckEditorAppearance4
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
        UltraCheckEditorAppearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance5.FontData.SizeInPoints = 11.0!
        UltraCheckEditorAppearance5.TextHAlign = Infragistics.Win.HAlign.Right
        UltraCheckEditorAppearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkKojiShinkoKijunMuko.Appearance = UltraCheckEditorAppearance5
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
        UltraCheckEditorAppearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance6.FontData.SizeInPoints = 11.0!
        UltraCheckEditorAppearance6.TextHAlign = Infragistics.Win.HAlign.Right
        UltraCheckEditorAppearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkKojiShinkoKijunYuko.Appearance = UltraCheckEditorAppearance6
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
        UltraCheckEditorAppearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        UltraCheckEditorAppearance7.FontData.SizeInPoints = 11.0!
        UltraCheckEditorAppearance7.TextHAlign = Infragistics.Win.HAlign.Right
        UltraCheckEditorAppearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkNobebaraiKijunMuko.Appearance = UltraCheckEditorAppearance7
        Me.chkNobebaraiKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.Location = New System.Drawing.Point(295, 37)
        Me.chkNobebaraiKijunMuko.Name = "chkNobebaraiKijunMuko"
        Me.chkNobebaraiKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunMuko.TabIndex = 3
        Me.chkNobebaraiKijunMuko.Text = "無"
        '
        'chkNobebaraiKijunYuko
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.FontData.SizeInPoints = 11.0!
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Right
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.chkNobebaraiKijunYuko.Appearance = Appearance2
        Me.chkNobebaraiKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.Location = New System.Drawing.Point(228, 37)
        Me.chkNobebaraiKijunYuko.Name = "chkNobebaraiKijunYuko"
        Me.chkNobebaraiKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunYuko.TabIndex = 2
        Me.chkNobebaraiKijunYuko.Text = "有"
        '
        'txtYubinkyokuName
        '
        Me.txtYubinkyokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyokuName.Location = New System.Drawing.Point(145, 620)
        Me.txtYubinkyokuName.MaxLength = 24
        Me.txtYubinkyokuName.Name = "txtYubinkyokuName"
        Me.txtYubinkyokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYubinkyokuName.Size = New System.Drawing.Size(200, 21)
        Me.txtYubinkyokuName.TabIndex = 36
        Me.txtYubinkyokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThinFrame
        Me.JalnorexLine72.Location = New System.Drawing.Point(207, 559)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(143, 30)
        Me.JalnorexLine72.TabIndex = 1282
        Me.JalnorexLine72.TabStop = False
        '
        'lblKozaBango
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblKozaBango.Appearance = Appearance3
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaBango.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.JustifyPaddingLeft = 5
        Me.lblKozaBango.JustifyPaddingRight = 5
        Me.lblKozaBango.Location = New System.Drawing.Point(140, 559)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(70, 30)
        Me.lblKozaBango.TabIndex = 1281
        Me.lblKozaBango.Text = "口座番号"
        '
        'lblYokinName
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Right
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblYokinName.Appearance = Appearance4
        Me.lblYokinName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinName.JustifyPaddingLeft = 10
        Me.lblYokinName.JustifyPaddingRight = 10
        Me.lblYokinName.Location = New System.Drawing.Point(27, 559)
        Me.lblYokinName.Name = "lblYokinName"
        Me.lblYokinName.Size = New System.Drawing.Size(114, 30)
        Me.lblYokinName.TabIndex = 26
        Me.lblYokinName.Text = " 預金"
        '
        'cboShitenKbn
        '
        Me.cboShitenKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.FullColor
        Me.cboShitenKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShitenKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShitenKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShitenKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShitenKbn.Location = New System.Drawing.Point(132, 536)
        Me.cboShitenKbn.MenuCenterEnabled = True
        Me.cboShitenKbn.MenuLeftEnabled = True
        Me.cboShitenKbn.MenuRightEnabled = True
        Me.cboShitenKbn.Name = "cboShitenKbn"
        Me.cboShitenKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShitenKbn.Size = New System.Drawing.Size(80, 21)
        Me.cboShitenKbn.TabIndex = 31
        Me.cboShitenKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShitenKbn.Value = ""
        '
        'txtShitenName
        '
        Me.txtShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.FullColor
        Me.txtShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShitenName.Location = New System.Drawing.Point(32, 536)
        Me.txtShitenName.MaxLength = 12
        Me.txtShitenName.Name = "txtShitenName"
        Me.txtShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShitenName.Size = New System.Drawing.Size(89, 21)
        Me.txtShitenName.TabIndex = 30
        Me.txtShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboBankKbn
        '
        Me.cboBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.FullColor
        Me.cboBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBankKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBankKbn.Location = New System.Drawing.Point(223, 513)
        Me.cboBankKbn.MenuCenterEnabled = True
        Me.cboBankKbn.MenuLeftEnabled = True
        Me.cboBankKbn.MenuRightEnabled = True
        Me.cboBankKbn.Name = "cboBankKbn"
    End Sub

End Class
