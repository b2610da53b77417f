Partial Public Class frmShzV272ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance560 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance434 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance526 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance569 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance552 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance415 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance425 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance428 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance422 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance424 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance423 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance419 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance481 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance430 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtKazeiHyojun3PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun3PKingaku.Name = "txtKazeiHyojun3PKingaku"
        Me.txtKazeiHyojun3PKingaku.ReadOnly = True
        Me.txtKazeiHyojun3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojun3PKingaku.Size = New System.Drawing.Size(109, 21)
        Me.txtKazeiHyojun3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun3PKingaku.TabIndex = 24
        Me.txtKazeiHyojun3PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiHyojun3PKingaku.Value = Nothing
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineNone
        Me.JalnorexLine72.Location = New System.Drawing.Point(204, 377)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(146, 28)
        Me.JalnorexLine72.TabIndex = 1473
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineNone
        Me.JalnorexLine71.Location = New System.Drawing.Point(88, 377)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(117, 28)
        Me.JalnorexLine71.TabIndex = 1472
        Me.JalnorexLine71.TabStop = False
        '
        'lblShohizeigaku
        '
        Appearance560.BorderColor = System.Drawing.Color.Black
        Appearance560.TextHAlignAsString = "Center"
        Appearance560.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = Appearance560
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.JustifyFull = True
        Me.lblShohizeigaku.JustifyPaddingLeft = 1
        Me.lblShohizeigaku.JustifyPaddingRight = 1
        Me.lblShohizeigaku.Location = New System.Drawing.Point(205, 351)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(112, 26)
        Me.lblShohizeigaku.TabIndex = 1469
        Me.lblShohizeigaku.Text = "消費税額"
        '
        'lblKazeiHyojungaku
        '
        Appearance434.BorderColor = System.Drawing.Color.Black
        Appearance434.TextHAlignAsString = "Center"
        Appearance434.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojungaku.Appearance = Appearance434
        Me.lblKazeiHyojungaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojungaku.JustifyFull = True
        Me.lblKazeiHyojungaku.JustifyPaddingLeft = 1
        Me.lblKazeiHyojungaku.JustifyPaddingRight = 1
        Me.lblKazeiHyojungaku.Location = New System.Drawing.Point(90, 351)
        Me.lblKazeiHyojungaku.Name = "lblKazeiHyojungaku"
        Me.lblKazeiHyojungaku.Size = New System.Drawing.Size(81, 26)
        Me.lblKazeiHyojungaku.TabIndex = 1468
        Me.lblKazeiHyojungaku.Text = "課税標準額"
        '
        'lblYen1
        '
        Appearance227.BorderColor = System.Drawing.Color.Black
        Appearance227.TextHAlignAsString = "Right"
        Appearance227.TextVAlignAsString = "Bottom"
        Me.lblYen1.Appearance = Appearance227
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.JustifyPaddingLeft = 10
        Me.lblYen1.JustifyPaddingRight = 10
        Me.lblYen1.Location = New System.Drawing.Point(204, 350)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(146, 28)
        Me.lblYen1.TabIndex = 1471
        Me.lblYen1.Text = "円"
        '
        'lblSenYen7
        '
        Appearance228.BorderColor = System.Drawing.Color.Black
        Appearance228.TextHAlignAsString = "Right"
        Appearance228.TextVAlignAsString = "Bottom"
        Me.lblSenYen7.Appearance = Appearance228
        Me.lblSenYen7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen7.JustifyPaddingLeft = 10
        Me.lblSenYen7.JustifyPaddingRight = 10
        Me.lblSenYen7.Location = New System.Drawing.Point(88, 350)
        Me.lblSenYen7.Name = "lblSenYen7"
        Me.lblSenYen7.Size = New System.Drawing.Size(117, 28)
        Me.lblSenYen7.TabIndex = 1470
        Me.lblSenYen7.Text = "千円"
        '
        'lblBango37
        '
        Appearance230.BorderColor = System.Drawing.Color.Black
        Appearance230.TextHAlignAsString = "Center"
        Appearance230.TextVAlignAsString = "Middle"
        Me.lblBango37.Appearance = Appearance230
        Me.lblBango37.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango37.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango37.Location = New System.Drawing.Point(349, 321)
        Me.lblBango37.Name = "lblBango37"
        Me.lblBango37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango37.Size = New System.Drawing.Size(25, 30)
        Me.lblBango37.TabIndex = 1336
        Me.lblBango37.Text = "40"
        '
        'lblTokurei1
        '
        Appearance229.TextVAlignAsString = "Bottom"
        Me.lblTokurei1.Appearance = Appearance229
        Me.lblTokurei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei1.JustifyFull = True
        Me.lblTokurei1.JustifyPaddingLeft = 10
        Me.lblTokurei1.JustifyPaddingRight = 10
        Me.lblTokurei1.Location = New System.Drawing.Point(31, 121)
        Me.lblTokurei1.Name = "lblTokurei1"
        Me.lblTokurei1.Size = New System.Drawing.Size(185, 14)
        Me.lblTokurei1.TabIndex = 1215
        Me.lblTokurei1.Text = "課税標準額に対する消費"
        '
        'lblBangoSpace3
        '
        Appearance219.BorderColor = System.Drawing.Color.Black
        Appearance219.TextHAlignAsString = "Center"
        Appearance219.TextVAlignAsString = "Middle"
        Me.lblBangoSpace3.Appearance = Appearance219
        Me.lblBangoSpace3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBangoSpace3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBangoSpace3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBangoSpace3.Location = New System.Drawing.Point(349, 349)
        Me.lblBangoSpace3.Name = "lblBangoSpace3"
        Me.lblBangoSpace3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBangoSpace3.Size = New System.Drawing.Size(25, 350)
        Me.lblBangoSpace3.TabIndex = 1248
        '
        'cboBankName
        '
        Me.cboBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cboBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.cboBankName.HighlightText = GrapeCity.Win.Input.HighlightText.All
        Me.cboBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboBankName.Location = New System.Drawing.Point(34, 542)
        Me.cboBankName.MaxLength = 100
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBankName.Size = New System.Drawing.Size(180, 20)
        Me.cboBankName.TabIndex = 32
        Me.cboBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboBankName.Value = ""
        '
        'lblYubinkyokuName1
        '
        Appearance526.BorderColor = System.Drawing.Color.Black
        Appearance526.TextHAlignAsString = "Center"
        Appearance526.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName1.Appearance = Appearance526
        Me.lblYubinkyokuName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName1.JustifyFull = True
        Me.lblYubinkyokuName1.JustifyPaddingLeft = 10
        Me.lblYubinkyokuName1.JustifyPaddingRight = 10
        Me.lblYubinkyokuName1.Location = New System.Drawing.Point(30, 647)
        Me.lblYubinkyokuName1.Name = "lblYubinkyokuName1"
        Me.lblYubinkyokuName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYubinkyokuName1.Size = New System.Drawing.Size(117, 28)
        Me.lblYubinkyokuName1.TabIndex = 1396
        Me.lblYubinkyokuName1.Text = "郵便局名等"
        '
        'lblYokinNo1
        '
        Appearance569.BorderColor = System.Drawing.Color.Black
        Appearance569.TextHAlignAsString = "Center"
        Appearance569.TextVAlignAsString = "Bottom"
        Me.lblYokinNo1.Appearance = Appearance569
        Me.lblYokinNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo1.Location = New System.Drawing.Point(30, 619)
        Me.lblYokinNo1.Name = "lblYokinNo1"
        Me.lblYokinNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYokinNo1.Size = New System.Drawing.Size(117, 29)
        Me.lblYokinNo1.TabIndex = 1289
        Me.lblYokinNo1.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"
        '
        'cboYokinName
        '
        Me.cboYokinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cboYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboYokinName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboYokinName.Location = New System.Drawing.Point(34, 594)
        Me.cboYokinName.MaxLength = 8
        Me.cboYokinName.MenuCenterEnabled = True
        Me.cboYokinName.MenuLeftEnabled = True
        Me.cboYokinName.MenuRightEnabled = True
        Me.cboYokinName.Name = "cboYokinName"
        Me.cboYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboYokinName.Size = New System.Drawing.Size(81, 21)
        Me.cboYokinName.TabIndex = 36
        Me.cboYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokinName.Value = ""
        '
        'lblYokinName
        '
        Appearance552.BorderColor = System.Drawing.Color.Black
        Appearance552.TextHAlignAsString = "Right"
        Appearance552.TextVAlignAsString = "Middle"
        Me.lblYokinName.Appearance = Appearance552
        Me.lblYokinName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinName.JustifyPaddingLeft = 8
        Me.lblYokinName.JustifyPaddingRight = 8
        Me.lblYokinName.Location = New System.Drawing.Point(30, 588)
        Me.lblYokinName.Name = "lblYokinName"
        Me.lblYokinName.Size = New System.Drawing.Size(117, 32)
        Me.lblYokinName.TabIndex = 1279
        Me.lblYokinName.Text = "預金"
        '
        'txtShitenName
        '
        Me.txtShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.txtShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShitenName.Location = New System.Drawing.Point(34, 565)
        Me.txtShitenName.MaxLength = 12
        Me.txtShitenName.Name = "txtShitenName"
        Me.txtShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShitenName.Size = New System.Drawing.Size(89, 21)
        Me.txtShitenName.TabIndex = 34
        Me.txtShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboShitenKbn
        '
        Me.cboShitenKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cboShitenKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShitenKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShitenKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShitenKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShitenKbn.Location = New System.Drawing.Point(134, 565)
        Me.cboShitenKbn.MenuCenterEnabled = True
        Me.cboShitenKbn.MenuLeftEnabled = True
        Me.cboShitenKbn.MenuRightEnabled = True
        Me.cboShitenKbn.Name = "cboShitenKbn"
        Me.cboShitenKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShitenKbn.Size = New System.Drawing.Size(80, 21)
        Me.cboShitenKbn.TabIndex = 35
        Me.cboShitenKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShitenKbn.Value = ""
        '
        'cboBankKbn
        '
        Me.cboBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007
        Me.cboBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBankKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBankKbn.Location = New System.Drawing.Point(225, 542)
        Me.cboBankKbn.MenuCenterEnabled = True
        Me.cboBankKbn.MenuLeftEnabled = True
        Me.cboBankKbn.MenuRightEnabled = True
        Me.cboBankKbn.Name = "cboBankKbn"
        Me.cboBankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBankKbn.Size = New System.Drawing.Size(49, 21)
        Me.cboBankKbn.TabIndex = 33
        Me.cboBankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboBankKbn.Value = ""
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineNone
        Me.JalnorexLine25.Location = New System.Drawing.Point(30, 539)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(320, 50)
        Me.JalnorexLine25.TabIndex = 1278
        Me.JalnorexLine25.TabStop = False
        '
        'lblUchiwakeKbn63P2
        '
        Appearance232.BorderColor = System.Drawing.Color.Black
        Appearance232.TextHAlignAsString = "Center"
        Appearance232.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn63P2.Appearance = Appearance232
        Me.lblUchiwakeKbn63P2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn63P2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn63P2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn63P2.JustifyFull = True
        Me.lblUchiwakeKbn63P2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn63P2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn63P2.Location = New System.Drawing.Point(30, 512)
        Me.lblUchiwakeKbn63P2.Name = "lblUchiwakeKbn63P2"
        Me.lblUchiwakeKbn63P2.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn63P2.TabIndex = 1464
        Me.lblUchiwakeKbn63P2.Text = "６.３％分"
        '
        'lblUchiwakeKbn4P2
        '
        Appearance415.BorderColor = System.Drawing.Color.Black
        Appearance415.TextHAlignAsString = "Center"
        Appearance415.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn4P2.Appearance = Appearance415
        Me.lblUchiwakeKbn4P2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn4P2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn4P2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn4P2.JustifyFull = True
        Me.lblUchiwakeKbn4P2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn4P2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn4P2.Location = New System.Drawing.Point(30, 485)
        Me.lblUchiwakeKbn4P2.Name = "lblUchiwakeKbn4P2"
        Me.lblUchiwakeKbn4P2.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn4P2.TabIndex = 1461
        Me.lblUchiwakeKbn4P2.Text = "４％分"
        '
        'lblUchiwakeKbn2
        '
        Appearance425.BorderColor = System.Drawing.Color.Black
        Appearance425.TextHAlignAsString = "Center"
        Appearance425.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn2.Appearance = Appearance425
        Me.lblUchiwakeKbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn2.JustifyFull = True
        Me.lblUchiwakeKbn2.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn2.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn2.Location = New System.Drawing.Point(30, 458)
        Me.lblUchiwakeKbn2.Name = "lblUchiwakeKbn2"
        Me.lblUchiwakeKbn2.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn2.TabIndex = 1459
        Me.lblUchiwakeKbn2.Text = "区分"
        '
        'lblUchiwakeKbn63P1
        '
        Appearance428.BorderColor = System.Drawing.Color.Black
        Appearance428.TextHAlignAsString = "Center"
        Appearance428.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn63P1.Appearance = Appearance428
        Me.lblUchiwakeKbn63P1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn63P1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn63P1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn63P1.JustifyFull = True
        Me.lblUchiwakeKbn63P1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn63P1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn63P1.Location = New System.Drawing.Point(30, 431)
        Me.lblUchiwakeKbn63P1.Name = "lblUchiwakeKbn63P1"
        Me.lblUchiwakeKbn63P1.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn63P1.TabIndex = 1450
        Me.lblUchiwakeKbn63P1.Text = "６.３％分"
        '
        'lblUchiwakeKbn4P1
        '
        Appearance422.BorderColor = System.Drawing.Color.Black
        Appearance422.TextHAlignAsString = "Center"
        Appearance422.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn4P1.Appearance = Appearance422
        Me.lblUchiwakeKbn4P1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn4P1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn4P1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn4P1.JustifyFull = True
        Me.lblUchiwakeKbn4P1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn4P1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn4P1.Location = New System.Drawing.Point(30, 404)
        Me.lblUchiwakeKbn4P1.Name = "lblUchiwakeKbn4P1"
        Me.lblUchiwakeKbn4P1.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn4P1.TabIndex = 1445
        Me.lblUchiwakeKbn4P1.Text = "４％分"
        '
        'lblUchiwakeKbn3P
        '
        Appearance424.BorderColor = System.Drawing.Color.Black
        Appearance424.TextHAlignAsString = "Center"
        Appearance424.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn3P.Appearance = Appearance424
        Me.lblUchiwakeKbn3P.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn3P.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn3P.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn3P.JustifyFull = True
        Me.lblUchiwakeKbn3P.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn3P.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn3P.Location = New System.Drawing.Point(30, 377)
        Me.lblUchiwakeKbn3P.Name = "lblUchiwakeKbn3P"
        Me.lblUchiwakeKbn3P.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn3P.TabIndex = 1426
        Me.lblUchiwakeKbn3P.Text = "３％分"
        '
        'lblUchiwakeKbn1
        '
        Appearance423.BorderColor = System.Drawing.Color.Black
        Appearance423.TextHAlignAsString = "Center"
        Appearance423.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn1.Appearance = Appearance423
        Me.lblUchiwakeKbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn1.JustifyFull = True
        Me.lblUchiwakeKbn1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn1.Location = New System.Drawing.Point(30, 350)
        Me.lblUchiwakeKbn1.Name = "lblUchiwakeKbn1"
        Me.lblUchiwakeKbn1.Size = New System.Drawing.Size(59, 28)
        Me.lblUchiwakeKbn1.TabIndex = 1423
        Me.lblUchiwakeKbn1.Text = "区分"
        '
        'lbl12Uchiwake
        '
        Appearance419.BorderColor = System.Drawing.Color.Black
        Appearance419.TextHAlignAsString = "Center"
        Appearance419.TextVAlignAsString = "Middle"
        Me.lbl12Uchiwake.Appearance = Appearance419
        Me.lbl12Uchiwake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl12Uchiwake.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl12Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12Uchiwake.Location = New System.Drawing.Point(5, 350)
        Me.lbl12Uchiwake.Name = "lbl12Uchiwake"
        Me.lbl12Uchiwake.Size = New System.Drawing.Size(26, 109)
        Me.lbl12Uchiwake.TabIndex = 1422
        Me.lbl12Uchiwake.Text = "①及び②の内訳"
        '
        'txtKazeiUriage5Kingaku
        '
        Me.txtKazeiUriage5Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage5Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEmptyValue
        Me.txtKazeiUriage5Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage5Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage5Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage5Kingaku.Location = New System.Drawing.Point(103, 275)
        Me.txtKazeiUriage5Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage5Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage5Kingaku.Name = "txtKazeiUriage5Kingaku"
        Me.txtKazeiUriage5Kingaku.ReadOnly = True
        Me.txtKazeiUriage5Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage5Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage5Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Kingaku.TabIndex = 14
        Me.txtKazeiUriage5Kingaku.Value = Nothing
        '
        'lblSenYen5
        '
        Appearance481.BorderColor = System.Drawing.Color.Black
        Appearance481.TextHAlignAsString = "Right"
        Appearance481.TextVAlignAsString = "Middle"
        Me.lblSenYen5.Appearance = Appearance481
        Me.lblSenYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen5.JustifyPaddingLeft = 10
        Me.lblSenYen5.JustifyPaddingRight = 10
        Me.lblSenYen5.Location = New System.Drawing.Point(96, 273)
        Me.lblSenYen5.Name = "lblSenYen5"
        Me.lblSenYen5.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen5.TabIndex = 1421
        Me.lblSenYen5.Text = "千円"
        '
        'txtKazeiUriage4Kingaku
        '
        Me.txtKazeiUriage4Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage4Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEmptyValue
        Me.txtKazeiUriage4Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage4Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage4Kingaku.Location = New System.Drawing.Point(103, 251)
        Me.txtKazeiUriage4Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage4Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage4Kingaku.Name = "txtKazeiUriage4Kingaku"
        Me.txtKazeiUriage4Kingaku.ReadOnly = True
        Me.txtKazeiUriage4Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage4Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage4Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Kingaku.TabIndex = 13
        Me.txtKazeiUriage4Kingaku.Value = Nothing
        '
        'lblSenYen4
        '
        Appearance430.BorderColor = System.Drawing.Color.Black
        Appearance430.TextHAlignAsString = "Right"
        Appearance430.TextVAlignAsString = "Middle"
        Me.lblSenYen4.Appearance = Appearance430
        Me.lblSenYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen4.JustifyPaddingLeft = 10
        Me.lblSenYen4.JustifyPaddingRight = 10
        Me.lblSenYen4.Location = New System.Drawing.Point(96, 249)
        Me.lblSenYen4.Name = "lblSenYen4"
        Me.lblSenYen4.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen4.TabIndex = 1420
        Me.lblSenYen4.Text = "千円"
    End Sub

End Class
