Partial Class frmShzV272ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''この呼び出しはデザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim lblTokurei2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblChihoShohizei_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblYen2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Me.pnlRight.Controls.Add(Me.lblBango36)
        Me.pnlRight.Controls.Add(Me.JalnorexLine47)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage6Kingaku)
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
        Me.pnlRight.TabIndex = 9
        '
        'txtKazeiUriage6Rate
        '
        Me.txtKazeiUriage6Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage6Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage6Rate.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKazeiUriage6Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage6Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage6Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage6Rate.Location = New System.Drawing.Point(277, 299)
        Me.txtKazeiUriage6Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage6Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage6Rate.Name = "txtKazeiUriage6Rate"
        Me.txtKazeiUriage6Rate.ReadOnly = True
        Me.txtKazeiUriage6Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtKazeiUriage6Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage6Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Rate.TabIndex = 21
        Me.txtKazeiUriage6Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage6Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage6Rate.Value = Nothing
        '
        'lbl1718Uchiwake2
        '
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
        '
        'lbl1718Uchiwake1
        '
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
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MS009
        Me.JalnorexLine70.Location = New System.Drawing.Point(5, 458)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(26, 82)
        Me.JalnorexLine70.TabIndex = 1483
        Me.JalnorexLine70.TabStop = False
        '
        'lblTokurei2
        '
        lblTokurei2_Appearance.TextVAlignAsString = "Top"
        Me.lblTokurei2.Appearance = lblTokurei2_Appearance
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
        '
        'txtChihoShohizei63PKingaku
        '
        Me.txtChihoShohizei63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShohizei63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShohizei63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtChihoShohizei63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei63PKingaku.Location = New System.Drawing.Point(171, 515)
        Me.txtChihoShohizei63PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei63PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei63PKingaku.Name = "txtChihoShohizei63PKingaku"
        Me.txtChihoShohizei63PKingaku.ReadOnly = True
        Me.txtChihoShohizei63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtChihoShohizei63PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei63PKingaku.TabIndex = 31
        Me.txtChihoShohizei63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoShohizei63PKingaku.Value = Nothing
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MS009
        Me.JalnorexLine78.Location = New System.Drawing.Point(88, 512)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(262, 28)
        Me.JalnorexLine78.TabIndex = 1481
        Me.JalnorexLine78.TabStop = False
        '
        'txtChihoShohizei4PKingaku
        '
        Me.txtChihoShohizei4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShohizei4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShohizei4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtChihoShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShohizei4PKingaku.Location = New System.Drawing.Point(171, 488)
        Me.txtChihoShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtChihoShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtChihoShohizei4PKingaku.Name = "txtChihoShohizei4PKingaku"
        Me.txtChihoShohizei4PKingaku.ReadOnly = True
        Me.txtChihoShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtChihoShohizei4PKingaku.Size = New System.Drawing.Size(160, 21)
        Me.txtChihoShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShohizei4PKingaku.TabIndex = 30
        Me.txtChihoShohizei4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoShohizei4PKingaku.Value = Nothing
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MS009
        Me.JalnorexLine77.Location = New System.Drawing.Point(88, 485)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(262, 28)
        Me.JalnorexLine77.TabIndex = 1480
        Me.JalnorexLine77.TabStop = False
        '
        'lblChihoShohizei
        '
        lblChihoShohizei_Appearance.BorderColor = System.Drawing.Color.Black
        lblChihoShohizei_Appearance.TextHAlignAsString = "Center"
        lblChihoShohizei_Appearance.TextVAlignAsString = "Middle"
        Me.lblChihoShohizei.Appearance = lblChihoShohizei_Appearance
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
        '
        'lblYen2
        '
        lblYen2_Appearance.BorderColor = System.Drawing.Color.Black
        lblYen2_Appearance.TextHAlignAsString = "Right"
        lblYen2_Appearance.TextVAlignAsString = "Bottom"
        Me.lblYen2.Appearance = lblYen2_Appearance
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.JustifyPaddingLeft = 10
        Me.lblYen2.JustifyPaddingRight = 10
        Me.lblYen2.Location = New System.Drawing.Point(88, 458)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(262, 28)
        Me.lblYen2.TabIndex = 1479
        Me.lblYen2.Text = "円"
        '
        'txtKazeiHyojun63PKingaku
        '
        Me.txtKazeiHyojun63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojun63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojun63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKazeiHyojun63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun63PKingaku.Location = New System.Drawing.Point(92, 434)
        Me.txtKazeiHyojun63PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun63PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun63PKingaku.Name = "txtKazeiHyojun63PKingaku"
        Me.txtKazeiHyojun63PKingaku.ReadOnly = True
        Me.txtKazeiHyojun63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtKazeiHyojun63PKingaku.Size = New System.Drawing.Size(109, 21)
        Me.txtKazeiHyojun63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun63PKingaku.TabIndex = 28
        Me.txtKazeiHyojun63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiHyojun63PKingaku.Value = Nothing
        '
        'txtShohizei4PKingaku
        '
        Me.txtShohizei4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShohizei4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei4PKingaku.Location = New System.Drawing.Point(208, 407)
        Me.txtShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei4PKingaku.Name = "txtShohizei4PKingaku"
        Me.txtShohizei4PKingaku.ReadOnly = True
        Me.txtShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtShohizei4PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4PKingaku.TabIndex = 27
        Me.txtShohizei4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei4PKingaku.Value = Nothing
        '
        'txtShohizei63PKingaku
        '
        Me.txtShohizei63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShohizei63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtShohizei63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei63PKingaku.Location = New System.Drawing.Point(208, 434)
        Me.txtShohizei63PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei63PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei63PKingaku.Name = "txtShohizei63PKingaku"
        Me.txtShohizei63PKingaku.ReadOnly = True
        Me.txtShohizei63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtShohizei63PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei63PKingaku.TabIndex = 29
        Me.txtShohizei63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei63PKingaku.Value = Nothing
        '
        'txtKazeiHyojun4PKingaku
        '
        Me.txtKazeiHyojun4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojun4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojun4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKazeiHyojun4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun4PKingaku.Location = New System.Drawing.Point(92, 407)
        Me.txtKazeiHyojun4PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojun4PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojun4PKingaku.Name = "txtKazeiHyojun4PKingaku"
        Me.txtKazeiHyojun4PKingaku.ReadOnly = True
        Me.txtKazeiHyojun4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtKazeiHyojun4PKingaku.Size = New System.Drawing.Size(109, 21)
        Me.txtKazeiHyojun4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun4PKingaku.TabIndex = 26
        Me.txtKazeiHyojun4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiHyojun4PKingaku.Value = Nothing
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MS009
        Me.JalnorexLine75.Location = New System.Drawing.Point(204, 431)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(146, 28)
        Me.JalnorexLine75.TabIndex = 1477
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MS009
        Me.JalnorexLine76.Location = New System.Drawing.Point(88, 431)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(117, 28)
        Me.JalnorexLine76.TabIndex = 1476
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MS009
        Me.JalnorexLine73.Location = New System.Drawing.Point(204, 404)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(146, 28)
        Me.JalnorexLine73.TabIndex = 1475
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MS009
        Me.JalnorexLine74.Location = New System.Drawing.Point(88, 404)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(117, 28)
        Me.JalnorexLine74.TabIndex = 1474
        Me.JalnorexLine74.TabStop = False
        '
        'txtShohizei3PKingaku
        '
        Me.txtShohizei3PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShohizei3PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtShohizei3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizei3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizei3PKingaku.Location = New System.Drawing.Point(208, 380)
        Me.txtShohizei3PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizei3PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizei3PKingaku.Name = "txtShohizei3PKingaku"
        Me.txtShohizei3PKingaku.ReadOnly = True
        Me.txtShohizei3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement})
        Me.txtShohizei3PKingaku.Size = New System.Drawing.Size(138, 21)
        Me.txtShohizei3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei3PKingaku.TabIndex = 25
        Me.txtShohizei3PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei3PKingaku.Value = Nothing
        '
        'txtKazeiHyojun3PKingaku
        '
        Me.txtKazeiHyojun3PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojun3PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojun3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKazeiHyojun3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojun3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojun3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiHyojun3PKingaku.Location = New System.Drawing.Point(92, 380)
        Me.txtKazeiHyojun3PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
