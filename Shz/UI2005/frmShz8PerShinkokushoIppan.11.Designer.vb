Partial Public Class frmShz8PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine24.Size = New System.Drawing.Size(408, 33)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine48.Location = New System.Drawing.Point(184, 4)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(25, 30)
        Me.JalnorexLine48.TabIndex = 1338
        Me.JalnorexLine48.TabStop = False
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.lblChihoShohizei)
        Me.pnlRight.Controls.Add(Me.txtKijunkikanKazeiuriage)
        Me.pnlRight.Controls.Add(Me.lblYen1)
        Me.pnlRight.Controls.Add(Me.lblKijunkikanKazeiuriage)
        Me.pnlRight.Controls.Add(Me.lbl5Over95Under2)
        Me.pnlRight.Controls.Add(Me.lbl5Over95Under1)
        Me.pnlRight.Controls.Add(Me.lblTokurei2)
        Me.pnlRight.Controls.Add(Me.lblTokurei1)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizei6_3PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine68)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizei4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine67)
        Me.pnlRight.Controls.Add(Me.txtShohizei63PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine66)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun63PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.txtShohizei4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine64)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine63)
        Me.pnlRight.Controls.Add(Me.txtShohizei3PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine62)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun3PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine61)
        Me.pnlRight.Controls.Add(Me.lblShohizeigaku)
        Me.pnlRight.Controls.Add(Me.lblKazeiHyojungaku)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizeiBlankKingaku)
        Me.pnlRight.Controls.Add(Me.txtShohizeiBlankKingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojunBlankKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine60)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizeiBlankKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine54)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojunBlankKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.cboBankName)
        Me.pnlRight.Controls.Add(Me.lbl1718Uchiwake)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn63P)
        Me.pnlRight.Controls.Add(Me.lblYen3)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn4P2)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn2)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn63P1)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn1)
        Me.pnlRight.Controls.Add(Me.lblIgai)
        Me.pnlRight.Controls.Add(Me.lbl5Over95Under3)
        Me.pnlRight.Controls.Add(Me.lblKeisan9)
        Me.pnlRight.Controls.Add(Me.lblKeisan8)
        Me.pnlRight.Controls.Add(Me.lblKeisan7)
        Me.pnlRight.Controls.Add(Me.lblKeisan6)
        Me.pnlRight.Controls.Add(Me.lblKeisan5)
        Me.pnlRight.Controls.Add(Me.lblKeisan4)
        Me.pnlRight.Controls.Add(Me.lblKeisan3)
        Me.pnlRight.Controls.Add(Me.lblKeisan2)
        Me.pnlRight.Controls.Add(Me.lblKeisan1)
        Me.pnlRight.Controls.Add(Me.lblKeisan)
        Me.pnlRight.Controls.Add(Me.cboYokinName)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu2)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu1)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu3)
        Me.pnlRight.Controls.Add(Me.lblZeimushoSeiri2)
        Me.pnlRight.Controls.Add(Me.lblZeimushoSeiri3)
        Me.pnlRight.Controls.Add(Me.lblYokinNo)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName1)
        Me.pnlRight.Controls.Add(Me.lblZeimushoSeiri1)
        Me.pnlRight.Controls.Add(Me.txtYokinNo1)
        Me.pnlRight.Controls.Add(Me.txtYokinNo2)
        Me.pnlRight.Controls.Add(Me.lblHaifun)
        Me.pnlRight.Controls.Add(Me.txtKozaBango)
        Me.pnlRight.Controls.Add(Me.lblBango31)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.optKoujoZeigakuCalc3)
        Me.pnlRight.Controls.Add(Me.JalnorexLine46)
        Me.pnlRight.Controls.Add(Me.optKoujoZeigakuCalc2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine45)
        Me.pnlRight.Controls.Add(Me.optKoujoZeigakuCalc1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.chkTokureiMuko)
        Me.pnlRight.Controls.Add(Me.chkTokureiYuko)
        Me.pnlRight.Controls.Add(Me.chkGenkinShugiMuko)
        Me.pnlRight.Controls.Add(Me.chkGenkinShugiYuko)
        Me.pnlRight.Controls.Add(Me.chkKojiShinkoKijunMuko)
        Me.pnlRight.Controls.Add(Me.chkKojiShinkoKijunYuko)
        Me.pnlRight.Controls.Add(Me.chkNobebaraiKijunMuko)
        Me.pnlRight.Controls.Add(Me.chkNobebaraiKijunYuko)
        Me.pnlRight.Controls.Add(Me.txtYubinkyokuName)
        Me.pnlRight.Controls.Add(Me.JalnorexLine72)
        Me.pnlRight.Controls.Add(Me.lblKozaBango)
        Me.pnlRight.Controls.Add(Me.lblYokinName)
        Me.pnlRight.Controls.Add(Me.cboShitenKbn)
        Me.pnlRight.Controls.Add(Me.txtShitenName)
        Me.pnlRight.Controls.Add(Me.cboBankKbn)
        Me.pnlRight.Controls.Add(Me.lblYen2)
        Me.pnlRight.Controls.Add(Me.lblSenYen1)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn3P)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn4P1)
        Me.pnlRight.Controls.Add(Me.lbl12Uchiwake)
        Me.pnlRight.Controls.Add(Me.lblSankoJiko)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi2)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun2)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun2)
        Me.pnlRight.Controls.Add(Me.lblFukijiko)
        Me.pnlRight.Controls.Add(Me.lblBango30)
        Me.pnlRight.Controls.Add(Me.lblTokurei3)
        Me.pnlRight.Controls.Add(Me.lblBango29)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi1)
        Me.pnlRight.Controls.Add(Me.lblBango28)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango27)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango26)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName2)
        Me.pnlRight.Controls.Add(Me.chkKappuKijunMuko)
        Me.pnlRight.Controls.Add(Me.chkKappuKijunYuko)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Location = New System.Drawing.Point(432, 467)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(384, 680)
        Me.pnlRight.TabIndex = 6
        '
        'lblChihoShohizei
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblChihoShohizei.Appearance = Appearance1
        Me.lblChihoShohizei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei.JustifyFull = True
        Me.lblChihoShohizei.JustifyPaddingLeft = 1
        Me.lblChihoShohizei.JustifyPaddingRight = 1
        Me.lblChihoShohizei.Location = New System.Drawing.Point(89, 403)
        Me.lblChihoShohizei.Name = "lblChihoShohizei"
        Me.lblChihoShohizei.Size = New System.Drawing.Size(229, 26)
        Me.lblChihoShohizei.TabIndex = 1429
        Me.lblChihoShohizei.Text = "地方消費税の課税標準となる消費税額"
        '
        'txtKijunkikanKazeiuriage
        '
        Me.txtKijunkikanKazeiuriage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKijunkikanKazeiuriage.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtKijunkikanKazeiuriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKijunkikanKazeiuriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunkikanKazeiuriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKijunkikanKazeiuriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKijunkikanKazeiuriage.Location = New System.Drawing.Point(170, 239)
        Me.txtKijunkikanKazeiuriage.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKijunkikanKazeiuriage.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKijunkikanKazeiuriage.Name = "txtKijunkikanKazeiuriage"
        Me.txtKijunkikanKazeiuriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKijunkikanKazeiuriage.Size = New System.Drawing.Size(160, 26)
        Me.txtKijunkikanKazeiuriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunkikanKazeiuriage.TabIndex = 13
        Me.txtKijunkikanKazeiuriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKijunkikanKazeiuriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKijunkikanKazeiuriage.Value = Nothing
        '
        'lblYen1
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance2
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.JustifyPaddingLeft = 10
        Me.lblYen1.JustifyPaddingRight = 10
        Me.lblYen1.Location = New System.Drawing.Point(88, 235)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(262, 33)
        Me.lblYen1.TabIndex = 1264
        Me.lblYen1.Text = "円"
        '
        'lblKijunkikanKazeiuriage
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKijunkikanKazeiuriage.Appearance = Appearance3
        Me.lblKijunkikanKazeiuriage.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunkikanKazeiuriage.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKijunkikanKazeiuriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunkikanKazeiuriage.Location = New System.Drawing.Point(2, 235)
        Me.lblKijunkikanKazeiuriage.Name = "lblKijunkikanKazeiuriage"
        Me.lblKijunkikanKazeiuriage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKijunkikanKazeiuriage.Size = New System.Drawing.Size(87, 33)
        Me.lblKijunkikanKazeiuriage.TabIndex = 1263
        Me.lblKijunkikanKazeiuriage.Text = "基準期間の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "課税売上高"
        '
        'lbl5Over95Under2
        '
        Appearance4.TextVAlignAsString = "Top"
        Me.lbl5Over95Under2.Appearance = Appearance4
        Me.lbl5Over95Under2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5Over95Under2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5Over95Under2.JustifyFull = True
        Me.lbl5Over95Under2.JustifyPaddingLeft = 1
        Me.lbl5Over95Under2.JustifyPaddingRight = 1
        Me.lbl5Over95Under2.Location = New System.Drawing.Point(54, 178)
        Me.lbl5Over95Under2.Name = "lbl5Over95Under2"
        Me.lbl5Over95Under2.Size = New System.Drawing.Size(162, 28)
        Me.lbl5Over95Under2.TabIndex = 1415
        Me.lbl5Over95Under2.Text = "課税売上割合95％未満"
        '
        'lbl5Over95Under1
        '
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lbl5Over95Under1.Appearance = Appearance5
        Me.lbl5Over95Under1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5Over95Under1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5Over95Under1.JustifyFull = True
        Me.lbl5Over95Under1.JustifyPaddingLeft = 1
        Me.lbl5Over95Under1.JustifyPaddingRight = 1
        Me.lbl5Over95Under1.Location = New System.Drawing.Point(54, 149)
        Me.lbl5Over95Under1.Name = "lbl5Over95Under1"
        Me.lbl5Over95Under1.Size = New System.Drawing.Size(162, 28)
        Me.lbl5Over95Under1.TabIndex = 1414
        Me.lbl5Over95Under1.Text = "課税売上高5億円超又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblTokurei2
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextVAlignAsString = "Top"
        Me.lblTokurei2.Appearance = Appearance6
        Me.lblTokurei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei2.JustifyFull = True
        Me.lblTokurei2.JustifyPaddingLeft = 10
        Me.lblTokurei2.JustifyPaddingRight = 10
        Me.lblTokurei2.Location = New System.Drawing.Point(28, 134)
        Me.lblTokurei2.Name = "lblTokurei2"
        Me.lblTokurei2.Size = New System.Drawing.Size(188, 14)
        Me.lblTokurei2.TabIndex = 1457
        Me.lblTokurei2.Text = "税額の計算の特例の適用"
        '
        'lblTokurei1
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblTokurei1.Appearance = Appearance7
        Me.lblTokurei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei1.JustifyFull = True
        Me.lblTokurei1.JustifyPaddingLeft = 10
        Me.lblTokurei1.JustifyPaddingRight = 10
        Me.lblTokurei1.Location = New System.Drawing.Point(28, 121)
        Me.lblTokurei1.Name = "lblTokurei1"
        Me.lblTokurei1.Size = New System.Drawing.Size(188, 14)
        Me.lblTokurei1.TabIndex = 1215
        Me.lblTokurei1.Text = "課税標準額に対する消費"
        '
        'txtChihoShohizei6_3PKingaku
        '
        Me.txtChihoShohizei6_3PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShohizei6_3PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShohizei6_3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtChihoShohizei6_3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei6_3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei6_3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei6_3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei6_3PKingaku.Location = New System.Drawing.Point(171, 459)
        Me.txtChihoShohizei6_3PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei6_3PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei6_3PKingaku.Name = "txtChihoShohizei6_3PKingaku"
        Me.txtChihoShohizei6_3PKingaku.ReadOnly = True
        Me.txtChihoShohizei6_3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoShohizei6_3PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei6_3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei6_3PKingaku.TabIndex = 24
        Me.txtChihoShohizei6_3PKingaku.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine68.Location = New System.Drawing.Point(88, 456)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(262, 28)
        Me.JalnorexLine68.TabIndex = 1456
        Me.JalnorexLine68.TabStop = False
        '
        'txtChihoShohizei4PKingaku
        '
        Me.txtChihoShohizei4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShohizei4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShohizei4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtChihoShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.Location = New System.Drawing.Point(171, 432)
        Me.txtChihoShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei4PKingaku.Name = "txtChihoShohizei4PKingaku"
        Me.txtChihoShohizei4PKingaku.ReadOnly = True
        Me.txtChihoShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoShohizei4PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.TabIndex = 23
        Me.txtChihoShohizei4PKingaku.Value = Nothing
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine67.Location = New System.Drawing.Point(88, 429)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(262, 28)
        Me.JalnorexLine67.TabIndex = 1455
        Me.JalnorexLine67.TabStop = False
        '
        'txtShohizei63PKingaku
        '
        Me.txtShohizei63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShohizei63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtShohizei63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei63PKingaku.Location = New System.Drawing.Point(209, 351)
        Me.txtShohizei63PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei63PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei63PKingaku.Name = "txtShohizei63PKingaku"
        Me.txtShohizei63PKingaku.ReadOnly = True
        Me.txtShohizei63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizei63PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei63PKingaku.TabIndex = 19
        Me.txtShohizei63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShohizei63PKingaku.Value = Nothing
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine66.Location = New System.Drawing.Point(205, 348)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(145, 28)
        Me.JalnorexLine66.TabIndex = 1454
        Me.JalnorexLine66.TabStop = False
        '
        'txtKazeiHyojun63PKingaku
        '
        Me.txtKazeiHyojun63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojun63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojun63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtKazeiHyojun63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.Location = New System.Drawing.Point(92, 351)
        Me.txtKazeiHyojun63PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun63PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun63PKingaku.Name = "txtKazeiHyojun63PKingaku"
        Me.txtKazeiHyojun63PKingaku.ReadOnly = True
        Me.txtKazeiHyojun63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojun63PKingaku.Size = New System.Drawing.Size(110, 21)
        Me.txtKazeiHyojun63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun63PKingaku.TabIndex = 18
        Me.txtKazeiHyojun63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiHyojun63PKingaku.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine65.Location = New System.Drawing.Point(88, 348)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(118, 28)
        Me.JalnorexLine65.TabIndex = 1453
        Me.JalnorexLine65.TabStop = False
        '
        'txtShohizei4PKingaku
        '
        Me.txtShohizei4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShohizei4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei4PKingaku.Location = New System.Drawing.Point(209, 324)
        Me.txtShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei4PKingaku.Name = "txtShohizei4PKingaku"
        Me.txtShohizei4PKingaku.ReadOnly = True
        Me.txtShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizei4PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4PKingaku.TabIndex = 17
        Me.txtShohizei4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShohizei4PKingaku.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine64.Location = New System.Drawing.Point(205, 321)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(145, 28)
        Me.JalnorexLine64.TabIndex = 1452
        Me.JalnorexLine64.TabStop = False
        '
        'txtKazeiHyojun4PKingaku
        '
        Me.txtKazeiHyojun4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojun4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojun4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtKazeiHyojun4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun4PKingaku.Location = New System.Drawing.Point(92, 324)
        Me.txtKazeiHyojun4PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun4PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun4PKingaku.Name = "txtKazeiHyojun4PKingaku"
        Me.txtKazeiHyojun4PKingaku.ReadOnly = True
        Me.txtKazeiHyojun4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojun4PKingaku.Size = New System.Drawing.Size(110, 21)
        Me.txtKazeiHyojun4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun4PKingaku.TabIndex = 16
        Me.txtKazeiHyojun4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    End Sub

End Class
