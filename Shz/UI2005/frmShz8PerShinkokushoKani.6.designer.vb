Partial Public Class frmShz8PerShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan2)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan1)
        Me.pnlNengappi.Controls.Add(Me.lblToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblTitle)
        Me.pnlNengappi.Controls.Add(Me.lblTitle2)
        Me.pnlNengappi.Location = New System.Drawing.Point(8, 368)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(812, 80)
        Me.pnlNengappi.TabIndex = 5
        'txtToChukanShinkokuKikan
        Me.txtToChukanShinkokuKikan.Day = 0
        Me.txtToChukanShinkokuKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToChukanShinkokuKikan.Era = "平成"
        Me.txtToChukanShinkokuKikan.EraNumber = 4
        Me.txtToChukanShinkokuKikan.EraSetting = True
        Me.txtToChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToChukanShinkokuKikan.Location = New System.Drawing.Point(624, 53)
        Me.txtToChukanShinkokuKikan.Month = 0
        Me.txtToChukanShinkokuKikan.Name = "txtToChukanShinkokuKikan"
        Me.txtToChukanShinkokuKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToChukanShinkokuKikan.TabIndex = 4
        Me.txtToChukanShinkokuKikan.Value = New Date(CType(0, Long))
        Me.txtToChukanShinkokuKikan.Year = 0
        'txtFromChukanShinkokuKikan
        Me.txtFromChukanShinkokuKikan.Day = 0
        Me.txtFromChukanShinkokuKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromChukanShinkokuKikan.Era = "平成"
        Me.txtFromChukanShinkokuKikan.EraNumber = 4
        Me.txtFromChukanShinkokuKikan.EraSetting = True
        Me.txtFromChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromChukanShinkokuKikan.Location = New System.Drawing.Point(624, 6)
        Me.txtFromChukanShinkokuKikan.Month = 0
        Me.txtFromChukanShinkokuKikan.Name = "txtFromChukanShinkokuKikan"
        Me.txtFromChukanShinkokuKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromChukanShinkokuKikan.TabIndex = 3
        Me.txtFromChukanShinkokuKikan.Value = New Date(CType(0, Long))
        Me.txtFromChukanShinkokuKikan.Year = 0
        'txtToKazeiKikan
        Me.txtToKazeiKikan.Day = 0
        Me.txtToKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Era = "平成"
        Me.txtToKazeiKikan.EraNumber = 4
        Me.txtToKazeiKikan.EraSetting = True
        Me.txtToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToKazeiKikan.Location = New System.Drawing.Point(37, 53)
        Me.txtToKazeiKikan.Month = 0
        Me.txtToKazeiKikan.Name = "txtToKazeiKikan"
        Me.txtToKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToKazeiKikan.TabIndex = 1
        Me.txtToKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Year = 0
        'txtFromKazeiKikan
        Me.txtFromKazeiKikan.Day = 0
        Me.txtFromKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Era = "平成"
        Me.txtFromKazeiKikan.EraNumber = 4
        Me.txtFromKazeiKikan.EraSetting = True
        Me.txtFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromKazeiKikan.Location = New System.Drawing.Point(37, 6)
        Me.txtFromKazeiKikan.Month = 0
        Me.txtFromKazeiKikan.Name = "txtFromKazeiKikan"
        Me.txtFromKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromKazeiKikan.TabIndex = 0
        Me.txtFromKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Year = 0
        'cboShinkokusho
        Me.cboShinkokusho.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboShinkokusho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokusho.Font = CType(New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Font)
        Me.cboShinkokusho.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShinkokusho.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中間", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正中間", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShinkokusho.Location = New System.Drawing.Point(328, 37)
        Me.cboShinkokusho.Name = "cboShinkokusho"
        Me.cboShinkokusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboShinkokusho.Size = New System.Drawing.Size(93, 21)
        Me.cboShinkokusho.TabIndex = 2
        Me.cboShinkokusho.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.cboShinkokusho.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboShinkokusho.Value = ""
        'lblChukanShinkokuKikan3
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan3.Appearance = Appearance123
        Me.lblChukanShinkokuKikan3.AutoSize = True
        Me.lblChukanShinkokuKikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan3.Location = New System.Drawing.Point(512, 55)
        Me.lblChukanShinkokuKikan3.Name = "lblChukanShinkokuKikan3"
        Me.lblChukanShinkokuKikan3.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan3.TabIndex = 883
        Me.lblChukanShinkokuKikan3.Text = "対象期間"
        'lblChukanShinkokuKikan2
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan2.Appearance = Appearance82
        Me.lblChukanShinkokuKikan2.AutoSize = True
        Me.lblChukanShinkokuKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan2.Location = New System.Drawing.Point(512, 32)
        Me.lblChukanShinkokuKikan2.Name = "lblChukanShinkokuKikan2"
        Me.lblChukanShinkokuKikan2.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan2.TabIndex = 882
        Me.lblChukanShinkokuKikan2.Text = "の場合の"
        'lblChukanShinkokuKikan1
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan1.Appearance = Appearance83
        Me.lblChukanShinkokuKikan1.AutoSize = True
        Me.lblChukanShinkokuKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan1.Location = New System.Drawing.Point(512, 8)
        Me.lblChukanShinkokuKikan1.Name = "lblChukanShinkokuKikan1"
        Me.lblChukanShinkokuKikan1.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan1.TabIndex = 881
        Me.lblChukanShinkokuKikan1.Text = "中間申告"
        'lblToChukanShinkokuKikan
        Me.lblToChukanShinkokuKikan.AutoSize = True
        Me.lblToChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToChukanShinkokuKikan.Location = New System.Drawing.Point(600, 55)
        Me.lblToChukanShinkokuKikan.Name = "lblToChukanShinkokuKikan"
        Me.lblToChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToChukanShinkokuKikan.TabIndex = 880
        Me.lblToChukanShinkokuKikan.Text = "至"
        'lblFromChukanShinkokuKikan
        Me.lblFromChukanShinkokuKikan.AutoSize = True
        Me.lblFromChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromChukanShinkokuKikan.Location = New System.Drawing.Point(600, 8)
        Me.lblFromChukanShinkokuKikan.Name = "lblFromChukanShinkokuKikan"
        Me.lblFromChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromChukanShinkokuKikan.TabIndex = 879
        Me.lblFromChukanShinkokuKikan.Text = "自"
        'lblToKazeiKikan
        Me.lblToKazeiKikan.AutoSize = True
        Me.lblToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToKazeiKikan.Location = New System.Drawing.Point(8, 55)
        Me.lblToKazeiKikan.Name = "lblToKazeiKikan"
        Me.lblToKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToKazeiKikan.TabIndex = 820
        Me.lblToKazeiKikan.Text = "至"
        'lblFromKazeiKikan
        Me.lblFromKazeiKikan.AutoSize = True
        Me.lblFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromKazeiKikan.Location = New System.Drawing.Point(8, 8)
        Me.lblFromKazeiKikan.Name = "lblFromKazeiKikan"
        Me.lblFromKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromKazeiKikan.TabIndex = 10
        Me.lblFromKazeiKikan.Text = "自"
        'lblTitle
        Appearance84.BorderColor = System.Drawing.SystemColors.Control
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance84
        Me.lblTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyFull = True
        Me.lblTitle.JustifyPaddingLeft = 1
        Me.lblTitle.JustifyPaddingRight = 1
        Me.lblTitle.Location = New System.Drawing.Point(253, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(226, 17)
        Me.lblTitle.TabIndex = 885
        Me.lblTitle.Text = "課税期間分の消費税及び地方"
        'lblTitle2
        Appearance85.BorderColor = System.Drawing.SystemColors.Control
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Top"
        Me.lblTitle2.Appearance = Appearance85
        Me.lblTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTitle2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.JustifyPaddingLeft = 10
        Me.lblTitle2.JustifyPaddingRight = 10
        Me.lblTitle2.Location = New System.Drawing.Point(253, 40)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(226, 17)
        Me.lblTitle2.TabIndex = 886
        Me.lblTitle2.Text = "消費税の(　　　　　　)申告書"
        'pnlRight
        Me.pnlRight.Controls.Add(Me.lbl1718Uchiwake2)
        Me.pnlRight.Controls.Add(Me.lbl1718Uchiwake1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine70)
        Me.pnlRight.Controls.Add(Me.lblTokurei2)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizei63PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine78)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizei4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine77)
        Me.pnlRight.Controls.Add(Me.lblChihoShohizei)
        Me.pnlRight.Controls.Add(Me.YenLabel2)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun63PKingaku)
        Me.pnlRight.Controls.Add(Me.txtShohizei4PKingaku)
        Me.pnlRight.Controls.Add(Me.txtShohizei63PKingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine75)
        Me.pnlRight.Controls.Add(Me.JalnorexLine76)
        Me.pnlRight.Controls.Add(Me.JalnorexLine73)
        Me.pnlRight.Controls.Add(Me.JalnorexLine74)
        Me.pnlRight.Controls.Add(Me.txtShohizei3PKingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun3PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine72)
        Me.pnlRight.Controls.Add(Me.JalnorexLine71)
        Me.pnlRight.Controls.Add(Me.lblShohizeigaku)
        Me.pnlRight.Controls.Add(Me.lblKazeiHyojungaku)
        Me.pnlRight.Controls.Add(Me.lblYen1)
        Me.pnlRight.Controls.Add(Me.SenYenLabel7)
        Me.pnlRight.Controls.Add(Me.lblBango36)
        Me.pnlRight.Controls.Add(Me.lblTokurei1)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace3)
        Me.pnlRight.Controls.Add(Me.cboBankName)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName1)
        Me.pnlRight.Controls.Add(Me.lblYokinNo1)
        Me.pnlRight.Controls.Add(Me.cboYokinName)
        Me.pnlRight.Controls.Add(Me.lblYokinName)
        Me.pnlRight.Controls.Add(Me.txtShitenName)
        Me.pnlRight.Controls.Add(Me.cboShitenKbn)
        Me.pnlRight.Controls.Add(Me.cboBankKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn63P2)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn4P2)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn2)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn63P1)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn4P1)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn3P)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn1)
        Me.pnlRight.Controls.Add(Me.lbl12Uchiwake)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage5Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen5)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage4Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen4)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage3Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen3)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage2Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen2)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriagekei)
        Me.pnlRight.Controls.Add(Me.lblSenYen6)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage1Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen1)
        Me.pnlRight.Controls.Add(Me.txtKozaBango)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.JalnorexLine64)
        Me.pnlRight.Controls.Add(Me.JalnorexLine63)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu2)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu1)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu3)
        Me.pnlRight.Controls.Add(Me.txtYubinkyokuName)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName2)
        Me.pnlRight.Controls.Add(Me.lblZeimushoSeiri3)
        Me.pnlRight.Controls.Add(Me.lblZeimushoSeiri2)
        Me.pnlRight.Controls.Add(Me.lblZeimushoSeiri1)
        Me.pnlRight.Controls.Add(Me.txtYokinNo2)
        Me.pnlRight.Controls.Add(Me.txtYokinNo1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine60)
        Me.pnlRight.Controls.Add(Me.JalnorexLine59)
        Me.pnlRight.Controls.Add(Me.JalnorexLine54)
        Me.pnlRight.Controls.Add(Me.lblHaifun)
        Me.pnlRight.Controls.Add(Me.chkTokureiMuko)
        Me.pnlRight.Controls.Add(Me.chkTokureiYuko)
        Me.pnlRight.Controls.Add(Me.chkGenkinShugiMuko)
        Me.pnlRight.Controls.Add(Me.chkGenkinShugiYuko)
        Me.pnlRight.Controls.Add(Me.chkKojiShinkoKijunMuko)
        Me.pnlRight.Controls.Add(Me.chkKojiShinkoKijunYuko)
        Me.pnlRight.Controls.Add(Me.chkNobebaraiKijunMuko)
        Me.pnlRight.Controls.Add(Me.chkNobebaraiKijunYuko)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun2)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun2)
        Me.pnlRight.Controls.Add(Me.lblTokureitekiyo1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine48)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine47)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriagekei)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage5Rate)
        Me.pnlRight.Controls.Add(Me.lblBango35)
        Me.pnlRight.Controls.Add(Me.JalnorexLine46)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage5Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage4Rate)
        Me.pnlRight.Controls.Add(Me.lblBango34)
        Me.pnlRight.Controls.Add(Me.JalnorexLine45)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage4Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage3Rate)
        Me.pnlRight.Controls.Add(Me.lblBango33)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage3Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage2Rate)
        Me.pnlRight.Controls.Add(Me.lblBango32)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage2Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage1Rate)
        Me.pnlRight.Controls.Add(Me.lblBango31)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage1Kingaku)
        Me.pnlRight.Controls.Add(Me.lblUriageWariai)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace1)
        Me.pnlRight.Controls.Add(Me.lblTani)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriagedaka)
        Me.pnlRight.Controls.Add(Me.lblKbn)
        Me.pnlRight.Controls.Add(Me.lblJigyoKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.lblKozaBango)
        Me.pnlRight.Controls.Add(Me.lblSankoJiko)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi2)
        Me.pnlRight.Controls.Add(Me.lblFukijiko)
        Me.pnlRight.Controls.Add(Me.lblBango30)
        Me.pnlRight.Controls.Add(Me.lblBango29)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi1)
        Me.pnlRight.Controls.Add(Me.lblBango28)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango27)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango26)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun1)
        Me.pnlRight.Controls.Add(Me.lblYokinNo2)
        Me.pnlRight.Controls.Add(Me.chkKappuKijunMuko)
        Me.pnlRight.Controls.Add(Me.chkKappuKijunYuko)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun2)
        Me.pnlRight.Controls.Add(Me.lblTokurei3)
        Me.pnlRight.Controls.Add(Me.chkTokureitekiyoMuko)
        Me.pnlRight.Controls.Add(Me.chkTokureitekiyoYuko)
        Me.pnlRight.Controls.Add(Me.lblTokureitekiyo2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Location = New System.Drawing.Point(432, 467)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(382, 705)
        Me.pnlRight.TabIndex = 8
        'lbl1718Uchiwake2
        Me.lbl1718Uchiwake2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1718Uchiwake2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl1718Uchiwake2.IsVertical = True
        Me.lbl1718Uchiwake2.Location = New System.Drawing.Point(19, 459)
        Me.lbl1718Uchiwake2.Name = "lbl1718Uchiwake2"
        Me.lbl1718Uchiwake2.Size = New System.Drawing.Size(11, 80)
        Me.lbl1718Uchiwake2.TabIndex = 1485
        Me.lbl1718Uchiwake2.TabStop = False
        Me.lbl1718Uchiwake2.Text = "の 内 訳"
        Me.lbl1718Uchiwake2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl1718Uchiwake1
        Me.lbl1718Uchiwake1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1718Uchiwake1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl1718Uchiwake1.IsVertical = True
        Me.lbl1718Uchiwake1.Location = New System.Drawing.Point(7, 459)
        Me.lbl1718Uchiwake1.Name = "lbl1718Uchiwake1"
        Me.lbl1718Uchiwake1.Size = New System.Drawing.Size(11, 80)
        Me.lbl1718Uchiwake1.TabIndex = 1484
        Me.lbl1718Uchiwake1.TabStop = False
        Me.lbl1718Uchiwake1.Text = "⑰又は⑱"
        Me.lbl1718Uchiwake1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'JalnorexLine70
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SlantedBottomWithleft
        Me.JalnorexLine70.Location = New System.Drawing.Point(5, 458)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(26, 82)
        Me.JalnorexLine70.TabIndex = 1483
        Me.JalnorexLine70.TabStop = False
        'lblTokurei2
        Appearance206.TextVAlignAsString = "Top"
        Me.lblTokurei2.Appearance = Appearance206
        Me.lblTokurei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei2.JustifyFull = True
        Me.lblTokurei2.JustifyPaddingLeft = 10
        Me.lblTokurei2.JustifyPaddingRight = 10
        Me.lblTokurei2.Location = New System.Drawing.Point(31, 134)
        Me.lblTokurei2.Name = "lblTokurei2"
        Me.lblTokurei2.Size = New System.Drawing.Size(185, 14)
        Me.lblTokurei2.TabIndex = 1467
        Me.lblTokurei2.Text = "税額の計算の特例の適用"
        'txtChihoShohizei63PKingaku
        Me.txtChihoShohizei63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShohizei63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShohizei63PKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoShohizei63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei63PKingaku.Location = New System.Drawing.Point(171, 515)
        Me.txtChihoShohizei63PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei63PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei63PKingaku.Name = "txtChihoShohizei63PKingaku"
        Me.txtChihoShohizei63PKingaku.ReadOnly = True
        Me.txtChihoShohizei63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoShohizei63PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei63PKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei63PKingaku.TabIndex = 30
        Me.txtChihoShohizei63PKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChihoShohizei63PKingaku.Value = Nothing
        'JalnorexLine78
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SlantedBottomWithleft
        Me.JalnorexLine78.Location = New System.Drawing.Point(88, 512)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(262, 28)
        Me.JalnorexLine78.TabIndex = 1481
        Me.JalnorexLine78.TabStop = False
        'txtChihoShohizei4PKingaku
        Me.txtChihoShohizei4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShohizei4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShohizei4PKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.Location = New System.Drawing.Point(171, 488)
        Me.txtChihoShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei4PKingaku.Name = "txtChihoShohizei4PKingaku"
        Me.txtChihoShohizei4PKingaku.ReadOnly = True
        Me.txtChihoShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoShohizei4PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.TabIndex = 29
        Me.txtChihoShohizei4PKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChihoShohizei4PKingaku.Value = Nothing
        'JalnorexLine77
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SlantedBottomWithleft
        Me.JalnorexLine77.Location = New System.Drawing.Point(88, 485)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(262, 28)
        Me.JalnorexLine77.TabIndex = 1480
        Me.JalnorexLine77.TabStop = False
        'lblChihoShohizei
        Appearance207.BorderColor = System.Drawing.Color.Black
        Appearance207.TextHAlignAsString = "Center"
        Appearance207.TextVAlignAsString = "Middle"
        Me.lblChihoShohizei.Appearance = Appearance207
        Me.lblChihoShohizei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei.JustifyFull = True
        Me.lblChihoShohizei.JustifyPaddingLeft = 1
        Me.lblChihoShohizei.JustifyPaddingRight = 1
        Me.lblChihoShohizei.Location = New System.Drawing.Point(89, 459)
        Me.lblChihoShohizei.Name = "lblChihoShohizei"
        Me.lblChihoShohizei.Size = New System.Drawing.Size(228, 26)
        Me.lblChihoShohizei.TabIndex = 1478
        Me.lblChihoShohizei.Text = "地方消費税の課税標準となる消費税額"
        'YenLabel2
        Appearance208.BorderColor = System.Drawing.Color.Black
        Appearance208.TextHAlignAsString = "Right"
        Appearance208.TextVAlignAsString = "Bottom"
        Me.YenLabel2.Appearance = Appearance208
        Me.YenLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.YenLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel2.JustifyPaddingLeft = 10
        Me.YenLabel2.JustifyPaddingRight = 10
        Me.YenLabel2.Location = New System.Drawing.Point(88, 458)
        Me.YenLabel2.Name = "lblYen2"
        Me.YenLabel2.Size = New System.Drawing.Size(262, 28)
        Me.YenLabel2.TabIndex = 1479
        Me.YenLabel2.Text = "円"
        'txtKazeiHyojun63PKingaku
        Me.txtKazeiHyojun63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojun63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojun63PKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiHyojun63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.Location = New System.Drawing.Point(92, 434)
        Me.txtKazeiHyojun63PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun63PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun63PKingaku.Name = "txtKazeiHyojun63PKingaku"
        Me.txtKazeiHyojun63PKingaku.ReadOnly = True
    End Sub
End Class
