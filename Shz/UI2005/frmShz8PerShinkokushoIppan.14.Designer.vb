Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShitenName.Size = New System.Drawing.Size(89, 21)
        Me.txtShitenName.TabIndex = 29
        Me.txtShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboBankKbn
        '
        Me.cboBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBankKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBankKbn.Location = New System.Drawing.Point(223, 513)
        Me.cboBankKbn.MenuCenterEnabled = True
        Me.cboBankKbn.MenuLeftEnabled = True
        Me.cboBankKbn.MenuRightEnabled = True
        Me.cboBankKbn.Name = "cboBankKbn"
        Me.cboBankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboBankKbn.Size = New System.Drawing.Size(50, 21)
        Me.cboBankKbn.TabIndex = 28
        Me.cboBankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboBankKbn.Value = ""
        '
        'lblYen2
        '
        appearance.BorderColor = System.Drawing.Color.Black
        appearance.TextHAlignAsString = "Right"
        appearance.TextVAlignAsString = "Bottom"
        Me.lblYen2.Appearance = appearance
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.JustifyPaddingLeft = 10
        Me.lblYen2.JustifyPaddingRight = 10
        Me.lblYen2.Location = New System.Drawing.Point(205, 267)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(145, 28)
        Me.lblYen2.TabIndex = 1259
        Me.lblYen2.Text = "円"
        '
        'lblSenYen1
        '
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Right"
        appearance2.TextVAlignAsString = "Bottom"
        Me.lblSenYen1.Appearance = appearance2
        Me.lblSenYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen1.JustifyPaddingLeft = 10
        Me.lblSenYen1.JustifyPaddingRight = 10
        Me.lblSenYen1.Location = New System.Drawing.Point(87, 267)
        Me.lblSenYen1.Name = "lblSenYen1"
        Me.lblSenYen1.Size = New System.Drawing.Size(119, 28)
        Me.lblSenYen1.TabIndex = 1253
        Me.lblSenYen1.Text = "千円"
        '
        'lblUchiwakeKbn3P
        '
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn3P.Appearance = appearance3
        Me.lblUchiwakeKbn3P.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn3P.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn3P.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn3P.JustifyFull = True
        Me.lblUchiwakeKbn3P.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn3P.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn3P.Location = New System.Drawing.Point(27, 294)
        Me.lblUchiwakeKbn3P.Name = "lblUchiwakeKbn3P"
        Me.lblUchiwakeKbn3P.Size = New System.Drawing.Size(62, 28)
        Me.lblUchiwakeKbn3P.TabIndex = 1242
        Me.lblUchiwakeKbn3P.Text = "３％分"
        '
        'lblUchiwakeKbn4P1
        '
        appearance4.BorderColor = System.Drawing.Color.Black
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblUchiwakeKbn4P1.Appearance = appearance4
        Me.lblUchiwakeKbn4P1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwakeKbn4P1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUchiwakeKbn4P1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakeKbn4P1.JustifyFull = True
        Me.lblUchiwakeKbn4P1.JustifyPaddingLeft = 1
        Me.lblUchiwakeKbn4P1.JustifyPaddingRight = 1
        Me.lblUchiwakeKbn4P1.Location = New System.Drawing.Point(27, 321)
        Me.lblUchiwakeKbn4P1.Name = "lblUchiwakeKbn4P1"
        Me.lblUchiwakeKbn4P1.Size = New System.Drawing.Size(62, 28)
        Me.lblUchiwakeKbn4P1.TabIndex = 1238
        Me.lblUchiwakeKbn4P1.Text = "４％分"
        '
        'lbl12Uchiwake
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lbl12Uchiwake.Appearance = appearance5
        Me.lbl12Uchiwake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl12Uchiwake.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl12Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12Uchiwake.Location = New System.Drawing.Point(2, 267)
        Me.lbl12Uchiwake.Name = "lbl12Uchiwake"
        Me.lbl12Uchiwake.Size = New System.Drawing.Size(26, 137)
        Me.lbl12Uchiwake.TabIndex = 1235
        Me.lbl12Uchiwake.Text = "①及び②の内訳"
        '
        'lblSankoJiko
        '
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblSankoJiko.Appearance = appearance6
        Me.lblSankoJiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSankoJiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSankoJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSankoJiko.Location = New System.Drawing.Point(2, 119)
        Me.lblSankoJiko.Name = "lblSankoJiko"
        Me.lblSankoJiko.Size = New System.Drawing.Size(26, 117)
        Me.lblSankoJiko.TabIndex = 1228
        Me.lblSankoJiko.Text = "参" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblGenkinShugi2
        '
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi2.Appearance = appearance7
        Me.lblGenkinShugi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi2.Location = New System.Drawing.Point(216, 90)
        Me.lblGenkinShugi2.Name = "lblGenkinShugi2"
        Me.lblGenkinShugi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkinShugi2.Size = New System.Drawing.Size(134, 30)
        Me.lblGenkinShugi2.TabIndex = 1226
        '
        'lblKojiShinkoKijun2
        '
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun2.Appearance = appearance8
        Me.lblKojiShinkoKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun2.Location = New System.Drawing.Point(216, 61)
        Me.lblKojiShinkoKijun2.Name = "lblKojiShinkoKijun2"
        Me.lblKojiShinkoKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKojiShinkoKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKojiShinkoKijun2.TabIndex = 32
        '
        'lblNobebaraiKijun2
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun2.Appearance = appearance9
        Me.lblNobebaraiKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun2.Location = New System.Drawing.Point(216, 32)
        Me.lblNobebaraiKijun2.Name = "lblNobebaraiKijun2"
        Me.lblNobebaraiKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNobebaraiKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblNobebaraiKijun2.TabIndex = 1222
        '
        'lblFukijiko
        '
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblFukijiko.Appearance = appearance10
        Me.lblFukijiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukijiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukijiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukijiko.Location = New System.Drawing.Point(2, 3)
        Me.lblFukijiko.Name = "lblFukijiko"
        Me.lblFukijiko.Size = New System.Drawing.Size(26, 118)
        Me.lblFukijiko.TabIndex = 1219
        Me.lblFukijiko.Text = "付" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblBango30
        '
        appearance11.BorderColor = System.Drawing.Color.Black
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblBango30.Appearance = appearance11
        Me.lblBango30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango30.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango30.Location = New System.Drawing.Point(349, 119)
        Me.lblBango30.Name = "lblBango30"
        Me.lblBango30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango30.Size = New System.Drawing.Size(28, 30)
        Me.lblBango30.TabIndex = 1218
        Me.lblBango30.Text = "35"
        '
        'lblTokurei3
        '
        appearance12.BorderColor = System.Drawing.Color.Black
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblTokurei3.Appearance = appearance12
        Me.lblTokurei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokurei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei3.Location = New System.Drawing.Point(216, 119)
        Me.lblTokurei3.Name = "lblTokurei3"
        Me.lblTokurei3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokurei3.Size = New System.Drawing.Size(134, 30)
        Me.lblTokurei3.TabIndex = 1216
        '
        'lblBango29
        '
        appearance13.BorderColor = System.Drawing.Color.Black
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblBango29.Appearance = appearance13
        Me.lblBango29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango29.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango29.Location = New System.Drawing.Point(349, 90)
        Me.lblBango29.Name = "lblBango29"
        Me.lblBango29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango29.Size = New System.Drawing.Size(28, 30)
        Me.lblBango29.TabIndex = 1213
        Me.lblBango29.Text = "34"
        '
        'lblGenkinShugi1
        '
        appearance14.BorderColor = System.Drawing.Color.Black
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi1.Appearance = appearance14
        Me.lblGenkinShugi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi1.JustifyFull = True
        Me.lblGenkinShugi1.JustifyPaddingLeft = 10
        Me.lblGenkinShugi1.JustifyPaddingRight = 10
        Me.lblGenkinShugi1.Location = New System.Drawing.Point(27, 90)
        Me.lblGenkinShugi1.Name = "lblGenkinShugi1"
        Me.lblGenkinShugi1.Size = New System.Drawing.Size(190, 30)
        Me.lblGenkinShugi1.TabIndex = 1210
        Me.lblGenkinShugi1.Text = "現金主義会計の適用"
        '
        'lblBango28
        '
        appearance15.BorderColor = System.Drawing.Color.Black
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblBango28.Appearance = appearance15
        Me.lblBango28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango28.Location = New System.Drawing.Point(349, 61)
        Me.lblBango28.Name = "lblBango28"
        Me.lblBango28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango28.Size = New System.Drawing.Size(28, 30)
        Me.lblBango28.TabIndex = 1209
        Me.lblBango28.Text = "33"
        '
        'lblKojiShinkoKijun1
        '
        appearance16.BorderColor = System.Drawing.Color.Black
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun1.Appearance = appearance16
        Me.lblKojiShinkoKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun1.JustifyFull = True
        Me.lblKojiShinkoKijun1.JustifyPaddingLeft = 10
        Me.lblKojiShinkoKijun1.JustifyPaddingRight = 10
        Me.lblKojiShinkoKijun1.Location = New System.Drawing.Point(27, 61)
        Me.lblKojiShinkoKijun1.Name = "lblKojiShinkoKijun1"
        Me.lblKojiShinkoKijun1.Size = New System.Drawing.Size(190, 30)
        Me.lblKojiShinkoKijun1.TabIndex = 1206
        Me.lblKojiShinkoKijun1.Text = "工事進行基準の適用"
        '
        'lblBango27
        '
        appearance17.BorderColor = System.Drawing.Color.Black
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblBango27.Appearance = appearance17
        Me.lblBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango27.Location = New System.Drawing.Point(349, 32)
        Me.lblBango27.Name = "lblBango27"
        Me.lblBango27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango27.Size = New System.Drawing.Size(28, 30)
        Me.lblBango27.TabIndex = 1205
        Me.lblBango27.Text = "32"
        '
        'lblNobebaraiKijun1
        '
        appearance18.BorderColor = System.Drawing.Color.Black
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun1.Appearance = appearance18
        Me.lblNobebaraiKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun1.JustifyFull = True
        Me.lblNobebaraiKijun1.JustifyPaddingLeft = 10
        Me.lblNobebaraiKijun1.JustifyPaddingRight = 10
        Me.lblNobebaraiKijun1.Location = New System.Drawing.Point(27, 32)
        Me.lblNobebaraiKijun1.Name = "lblNobebaraiKijun1"
        Me.lblNobebaraiKijun1.Size = New System.Drawing.Size(190, 30)
        Me.lblNobebaraiKijun1.TabIndex = 1202
        Me.lblNobebaraiKijun1.Text = "延払基準等の適用"
        '
        'lblBango26
        '
        appearance19.BorderColor = System.Drawing.Color.Black
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = appearance19
        Me.lblBango26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango26.Location = New System.Drawing.Point(349, 3)
        Me.lblBango26.Name = "lblBango26"
        Me.lblBango26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango26.Size = New System.Drawing.Size(28, 30)
        Me.lblBango26.TabIndex = 1201
        Me.lblBango26.Text = "31"
        '
        'lblKappuKijun1
        '
        appearance20.BorderColor = System.Drawing.Color.Black
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblKappuKijun1.Appearance = appearance20
        Me.lblKappuKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun1.JustifyFull = True
        Me.lblKappuKijun1.JustifyPaddingLeft = 10
        Me.lblKappuKijun1.JustifyPaddingRight = 10
        Me.lblKappuKijun1.Location = New System.Drawing.Point(27, 3)
        Me.lblKappuKijun1.Name = "lblKappuKijun1"
        Me.lblKappuKijun1.Size = New System.Drawing.Size(190, 30)
        Me.lblKappuKijun1.TabIndex = 1198
        Me.lblKappuKijun1.Text = "割賦基準の適用"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxRight
        Me.JalnorexLine25.Location = New System.Drawing.Point(27, 510)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(323, 50)
        Me.JalnorexLine25.TabIndex = 1278
        Me.JalnorexLine25.TabStop = False
        '
        'lblYubinkyokuName2
        '
        appearance21.BorderColor = System.Drawing.Color.Black
        appearance21.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName2.Appearance = appearance21
        Me.lblYubinkyokuName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName2.JustifyPaddingLeft = 5
        Me.lblYubinkyokuName2.JustifyPaddingRight = 5
        Me.lblYubinkyokuName2.Location = New System.Drawing.Point(138, 616)
        Me.lblYubinkyokuName2.Name = "lblYubinkyokuName2"
        Me.lblYubinkyokuName2.Size = New System.Drawing.Size(216, 29)
        Me.lblYubinkyokuName2.TabIndex = 1360
        '
        'chkKappuKijunMuko
        '
        appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance22.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance22.FontData.SizeInPoints = 11.0!
        appearance22.TextHAlignAsString = "Right"
        appearance22.TextVAlignAsString = "Middle"
        Me.chkKappuKijunMuko.Appearance = appearance22
        Me.chkKappuKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.Location = New System.Drawing.Point(295, 8)
        Me.chkKappuKijunMuko.Name = "chkKappuKijunMuko"
        Me.chkKappuKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunMuko.TabIndex = 1
        Me.chkKappuKijunMuko.Text = "無"
        '
        'chkKappuKijunYuko
        '
        appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance23.FontData.SizeInPoints = 11.0!
        appearance23.TextHAlignAsString = "Right"
        appearance23.TextVAlignAsString = "Middle"
        Me.chkKappuKijunYuko.Appearance = appearance23
        Me.chkKappuKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.Location = New System.Drawing.Point(228, 8)
        Me.chkKappuKijunYuko.Name = "chkKappuKijunYuko"
        Me.chkKappuKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunYuko.TabIndex = 0
        Me.chkKappuKijunYuko.Text = "有"
        '
        'lblKappuKijun2
        '
        appearance24.BorderColor = System.Drawing.Color.Black
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblKappuKijun2.Appearance = appearance24
        Me.lblKappuKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun2.Location = New System.Drawing.Point(216, 3)
        Me.lblKappuKijun2.Name = "lblKappuKijun2"
        Me.lblKappuKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKappuKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKappuKijun2.TabIndex = 1220
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxRight
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(379, 673)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.pnlZeimushoShoriran)
        Me.pnlMain.Controls.Add(Me.pnlRangaiUpper)
        Me.pnlMain.Controls.Add(Me.pnlRangaiLower)
        Me.pnlMain.Controls.Add(Me.pnlNozeiInfo)
        Me.pnlMain.Controls.Add(Me.pnlNengappi)
        Me.pnlMain.Controls.Add(Me.pnlLeft1)
        Me.pnlMain.Controls.Add(Me.pnlRight)
        Me.pnlMain.Controls.Add(Me.pnlLeft2)
        Me.pnlMain.Controls.Add(Me.lblYokunenSofu)
        Me.pnlMain.Controls.Add(Me.pnlShinkokushoSofu)
        Me.pnlMain.Controls.Add(Me.lblSofuYohiKbn)
        Me.pnlMain.Controls.Add(Me.pnlYokunenSofu)
        Me.pnlMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlMain.Location = New System.Drawing.Point(8, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(840, 500)
        Me.pnlMain.TabIndex = 0
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(786, 56)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine59.TabIndex = 1400
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(755, 56)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine58.TabIndex = 1399
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(723, 56)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine57.TabIndex = 1397
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(692, 56)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine55.TabIndex = 1398
        Me.JalnorexLine55.TabStop = False
        '
        'pnlZeimushoShoriran
        '
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtSeiriCode)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn32)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn31)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShoryakuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShoryakuDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblZeimushoShoriran)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine47)
        Me.pnlZeimushoShoriran.Location = New System.Drawing.Point(471, 83)
        Me.pnlZeimushoShoriran.Name = "pnlZeimushoShoriran"
        Me.pnlZeimushoShoriran.Size = New System.Drawing.Size(352, 254)
        Me.pnlZeimushoShoriran.TabIndex = 3
        '
        'txtSeiriCode
        '
        Me.txtSeiriCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtSeiriCode.Location = New System.Drawing.Point(169, 36)
        Me.txtSeiriCode.Name = "txtSeiriCode"
        Me.txtSeiriCode.ReadOnly = True
        Me.txtSeiriCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSeiriCode.Size = New System.Drawing.Size(165, 21)
        Me.txtSeiriCode.TabIndex = 1261
        Me.txtSeiriCode.TabStop = False
        Me.txtSeiriCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSeiriCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSeiriCode2
        '
        appearance25.BorderColor = System.Drawing.Color.Black
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblSeiriCode2.Appearance = appearance25
        Me.lblSeiriCode2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriCode2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeiriCode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriCode2.JustifyPaddingLeft = 10
        Me.lblSeiriCode2.JustifyPaddingRight = 10
        Me.lblSeiriCode2.Location = New System.Drawing.Point(153, 31)
        Me.lblSeiriCode2.Name = "lblSeiriCode2"
        Me.lblSeiriCode2.Size = New System.Drawing.Size(195, 30)
    End Sub

#End Region

End Class
