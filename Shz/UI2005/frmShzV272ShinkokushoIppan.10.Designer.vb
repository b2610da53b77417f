Partial Class frmShzV272ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''Windows フォーム デザイナで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlRight
        '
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
        Me.pnlRight.TabIndex = 7
        '
        'chkTokuKazeiBepyoKbn
        '
        appearance156.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance156.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance156.FontData.SizeInPoints = 11.0!
        appearance156.TextHAlignAsString = "Right"
        appearance156.TextVAlignAsString = "Middle"
        Me.chkTokuKazeiBepyoKbn.Appearance = appearance156
        Me.chkTokuKazeiBepyoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokuKazeiBepyoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokuKazeiBepyoKbn.Enabled = False
        Me.chkTokuKazeiBepyoKbn.Location = New System.Drawing.Point(109, 241)
        Me.chkTokuKazeiBepyoKbn.Name = "chkTokuKazeiBepyoKbn"
        Me.chkTokuKazeiBepyoKbn.Size = New System.Drawing.Size(15, 21)
        Me.chkTokuKazeiBepyoKbn.TabIndex = 13
        '
        'lblTokuKazeiBepyoKbn
        '
        appearance157.BorderColor = System.Drawing.Color.Black
        appearance157.TextHAlignAsString = "Center"
        appearance157.TextVAlignAsString = "Middle"
        Me.lblTokuKazeiBepyoKbn.Appearance = appearance157
        Me.lblTokuKazeiBepyoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuKazeiBepyoKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokuKazeiBepyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuKazeiBepyoKbn.Location = New System.Drawing.Point(2, 235)
        Me.lblTokuKazeiBepyoKbn.Name = "lblTokuKazeiBepyoKbn"
        Me.lblTokuKazeiBepyoKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokuKazeiBepyoKbn.Size = New System.Drawing.Size(100, 33)
        Me.lblTokuKazeiBepyoKbn.TabIndex = 1464
        Me.lblTokuKazeiBepyoKbn.Text = "特定課税仕入れに係る別表の提出有"
        '
        'lblKijunkikanKazeiuriage1
        '
        appearance158.BorderColor = System.Drawing.Color.Black
        appearance158.TextHAlignAsString = "Center"
        appearance158.TextVAlignAsString = "Middle"
        Me.lblKijunkikanKazeiuriage1.Appearance = appearance158
        Me.lblKijunkikanKazeiuriage1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunkikanKazeiuriage1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKijunkikanKazeiuriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunkikanKazeiuriage1.Location = New System.Drawing.Point(130, 235)
        Me.lblKijunkikanKazeiuriage1.Name = "lblKijunkikanKazeiuriage1"
        Me.lblKijunkikanKazeiuriage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKijunkikanKazeiuriage1.Size = New System.Drawing.Size(68, 33)
        Me.lblKijunkikanKazeiuriage1.TabIndex = 1462
        Me.lblKijunkikanKazeiuriage1.Text = "基準期間の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "課税売上高"
        '
        'txtKijunkikanKazeiuriage
        '
        Me.txtKijunkikanKazeiuriage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKijunkikanKazeiuriage.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtKijunkikanKazeiuriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKijunkikanKazeiuriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunkikanKazeiuriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKijunkikanKazeiuriage.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKijunkikanKazeiuriage.Location = New System.Drawing.Point(204, 238)
        Me.txtKijunkikanKazeiuriage.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKijunkikanKazeiuriage.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKijunkikanKazeiuriage.Name = "txtKijunkikanKazeiuriage"
        Me.txtKijunkikanKazeiuriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prior})
        Me.txtKijunkikanKazeiuriage.Size = New System.Drawing.Size(120, 26)
        Me.txtKijunkikanKazeiuriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunkikanKazeiuriage.TabIndex = 14
        Me.txtKijunkikanKazeiuriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKijunkikanKazeiuriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKijunkikanKazeiuriage.Value = Nothing
        '
        'lblKijunkikanKazeiuriage2
        '
        appearance159.BorderColor = System.Drawing.Color.Black
        appearance159.TextHAlignAsString = "Right"
        appearance159.TextVAlignAsString = "Middle"
        Me.lblKijunkikanKazeiuriage2.Appearance = appearance159
        Me.lblKijunkikanKazeiuriage2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunkikanKazeiuriage2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKijunkikanKazeiuriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunkikanKazeiuriage2.JustifyPaddingLeft = 10
        Me.lblKijunkikanKazeiuriage2.JustifyPaddingRight = 10
        Me.lblKijunkikanKazeiuriage2.Location = New System.Drawing.Point(197, 235)
        Me.lblKijunkikanKazeiuriage2.Name = "lblKijunkikanKazeiuriage2"
        Me.lblKijunkikanKazeiuriage2.Size = New System.Drawing.Size(153, 33)
        Me.lblKijunkikanKazeiuriage2.TabIndex = 1463
        Me.lblKijunkikanKazeiuriage2.Text = "千円"
        '
        'lblChihoShohizei
        '
        appearance160.BorderColor = System.Drawing.Color.Black
        appearance160.TextHAlignAsString = "Center"
        appearance160.TextVAlignAsString = "Middle"
        Me.lblChihoShohizei.Appearance = appearance160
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
        'Ratio5Over95Under2Label
        '
        appearance161.TextVAlignAsString = "Top"
        Me.Ratio5Over95Under2Label.Appearance = appearance161
        Me.Ratio5Over95Under2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Ratio5Over95Under2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ratio5Over95Under2Label.JustifyFull = True
        Me.Ratio5Over95Under2Label.JustifyPaddingLeft = 1
        Me.Ratio5Over95Under2Label.JustifyPaddingRight = 1
        Me.Ratio5Over95Under2Label.Location = New System.Drawing.Point(54, 178)
        Me.Ratio5Over95Under2Label.Name = "Ratio5Over95Under2Label"
        Me.Ratio5Over95Under2Label.Size = New System.Drawing.Size(162, 28)
        Me.Ratio5Over95Under2Label.TabIndex = 1415
        Me.Ratio5Over95Under2Label.Text = "課税売上割合95％未満"
        '
        'Ratio5Over95Under1Label
        '
        appearance162.TextVAlignAsString = "Bottom"
        Me.Ratio5Over95Under1Label.Appearance = appearance162
        Me.Ratio5Over95Under1Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Ratio5Over95Under1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ratio5Over95Under1Label.JustifyFull = True
        Me.Ratio5Over95Under1Label.JustifyPaddingLeft = 1
        Me.Ratio5Over95Under1Label.JustifyPaddingRight = 1
        Me.Ratio5Over95Under1Label.Location = New System.Drawing.Point(54, 149)
        Me.Ratio5Over95Under1Label.Name = "Ratio5Over95Under1Label"
        Me.Ratio5Over95Under1Label.Size = New System.Drawing.Size(162, 28)
        Me.Ratio5Over95Under1Label.TabIndex = 1414
        Me.Ratio5Over95Under1Label.Text = "課税売上高5億円超又は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblTokurei2
        '
        appearance163.BorderColor = System.Drawing.Color.Black
        appearance163.TextVAlignAsString = "Top"
        Me.lblTokurei2.Appearance = appearance163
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
        appearance164.BorderColor = System.Drawing.Color.Black
        appearance164.TextVAlignAsString = "Bottom"
        Me.lblTokurei1.Appearance = appearance164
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
        Me.txtChihoShohizei6_3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtChihoShohizei6_3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei6_3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei6_3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei6_3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei6_3PKingaku.Location = New System.Drawing.Point(171, 459)
        Me.txtChihoShohizei6_3PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei6_3PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei6_3PKingaku.Name = "txtChihoShohizei6_3PKingaku"
        Me.txtChihoShohizei6_3PKingaku.ReadOnly = True
        Me.txtChihoShohizei6_3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prior})
        Me.txtChihoShohizei6_3PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei6_3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei6_3PKingaku.TabIndex = 25
        Me.txtChihoShohizei6_3PKingaku.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B_BottomHrz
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
        Me.txtChihoShohizei4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtChihoShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.Location = New System.Drawing.Point(171, 432)
        Me.txtChihoShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei4PKingaku.Name = "txtChihoShohizei4PKingaku"
        Me.txtChihoShohizei4PKingaku.ReadOnly = True
        Me.txtChihoShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prior})
        Me.txtChihoShohizei4PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.TabIndex = 24
        Me.txtChihoShohizei4PKingaku.Value = Nothing
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B_BottomHrz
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
        Me.txtShohizei63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtShohizei63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei63PKingaku.Location = New System.Drawing.Point(209, 351)
        Me.txtShohizei63PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei63PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei63PKingaku.Name = "txtShohizei63PKingaku"
        Me.txtShohizei63PKingaku.ReadOnly = True
        Me.txtShohizei63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prior})
        Me.txtShohizei63PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei63PKingaku.TabIndex = 20
        Me.txtShohizei63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShohizei63PKingaku.Value = Nothing
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B_BottomHrz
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
        Me.txtKazeiHyojun63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtKazeiHyojun63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.Location = New System.Drawing.Point(92, 351)
        Me.txtKazeiHyojun63PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun63PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun63PKingaku.Name = "txtKazeiHyojun63PKingaku"
        Me.txtKazeiHyojun63PKingaku.ReadOnly = True
        Me.txtKazeiHyojun63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prior})
        Me.txtKazeiHyojun63PKingaku.Size = New System.Drawing.Size(110, 21)
        Me.txtKazeiHyojun63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun63PKingaku.TabIndex = 19
        Me.txtKazeiHyojun63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiHyojun63PKingaku.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B_BottomHrz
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
        Me.txtShohizei4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei4PKingaku.Location = New System.Drawing.Point(209, 324)
        Me.txtShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei4PKingaku.Name = "txtShohizei4PKingaku"
        Me.txtShohizei4PKingaku.ReadOnly = True
        Me.txtShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prior})
        Me.txtShohizei4PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4PKingaku.TabIndex = 18
        Me.txtShohizei4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShohizei4PKingaku.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B_BottomHrz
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
        Me.txtKazeiHyojun4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtKazeiHyojun4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun4PKingaku.Location = New System.Drawing.Point(92, 324)
        Me.txtKazeiHyojun4PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun4PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun4PKingaku.Name = "txtKazeiHyojun4PKingaku"
        Me.txtKazeiHyojun4PKingaku.ReadOnly = True
        Me.txtKazeiHyojun4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prior})
        Me.txtKazeiHyojun4PKingaku.Size = New System.Drawing.Size(110, 21)
        Me.txtKazeiHyojun4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun4PKingaku.TabIndex = 17
        Me.txtKazeiHyojun4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiHyojun4PKingaku.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B_BottomHrz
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
        Me.txtShohizei3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWholeText
        Me.txtShohizei3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei3PKingaku.Location = New System.Drawing.Point(209, 297)
        Me.txtShohizei3PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei3PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei3PKingaku.Name = "txtShohizei3PKingaku"
        Me.txtShohizei3PKingaku.ReadOnly = True
    End Sub

End Class
