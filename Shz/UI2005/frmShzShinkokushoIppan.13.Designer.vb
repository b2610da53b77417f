Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim JalnorexLabelAppearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexCheckEditorAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexCheckEditorAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim JalnorexLabelAppearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblBango26
        '
        JalnorexLabelAppearance12.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance12.TextHAlignAsString = "Center"
        JalnorexLabelAppearance12.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = JalnorexLabelAppearance12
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
        'lblKappuKijun
        '
        JalnorexLabelAppearance13.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance13.TextHAlignAsString = "Center"
        JalnorexLabelAppearance13.TextVAlignAsString = "Middle"
        Me.lblKappuKijun.Appearance = JalnorexLabelAppearance13
        Me.lblKappuKijun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun.JustifyFull = True
        Me.lblKappuKijun.JustifyPaddingLeft = 10
        Me.lblKappuKijun.JustifyPaddingRight = 10
        Me.lblKappuKijun.Location = New System.Drawing.Point(27, 3)
        Me.lblKappuKijun.Name = "lblKappuKijun"
        Me.lblKappuKijun.Size = New System.Drawing.Size(190, 30)
        Me.lblKappuKijun.TabIndex = 1198
        Me.lblKappuKijun.Text = "割賦基準の適用"
        '
        'lblSenen1
        '
        JalnorexLabelAppearance14.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance14.TextHAlignAsString = "Right"
        JalnorexLabelAppearance14.TextVAlignAsString = "Middle"
        Me.lblSenen1.Appearance = JalnorexLabelAppearance14
        Me.lblSenen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenen1.JustifyPaddingLeft = 10
        Me.lblSenen1.JustifyPaddingRight = 10
        Me.lblSenen1.Location = New System.Drawing.Point(166, 235)
        Me.lblSenen1.Name = "lblSenen1"
        Me.lblSenen1.Size = New System.Drawing.Size(184, 26)
        Me.lblSenen1.TabIndex = 1251
        Me.lblSenen1.Text = "千円"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.JalnorexHorizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(28, 412)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(322, 37)
        Me.JalnorexLine25.TabIndex = 1278
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLabel21
        '
        JalnorexLabelAppearance15.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance15.TextVAlignAsString = "Middle"
        Me.JalnorexLabel21.Appearance = JalnorexLabelAppearance15
        Me.JalnorexLabel21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel21.JustifyPaddingLeft = 5
        Me.JalnorexLabel21.JustifyPaddingRight = 5
        Me.JalnorexLabel21.Location = New System.Drawing.Point(138, 505)
        Me.JalnorexLabel21.Name = "JalnorexLabel21"
        Me.JalnorexLabel21.Size = New System.Drawing.Size(216, 29)
        Me.JalnorexLabel21.TabIndex = 1360
        '
        'chkKappuKijunMuko
        '
        JalnorexCheckEditorAppearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexCheckEditorAppearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexCheckEditorAppearance1.FontData.SizeInPoints = 11.0!
        JalnorexCheckEditorAppearance1.TextHAlignAsString = "Right"
        JalnorexCheckEditorAppearance1.TextVAlignAsString = "Middle"
        Me.chkKappuKijunMuko.Appearance = JalnorexCheckEditorAppearance1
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
        JalnorexCheckEditorAppearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexCheckEditorAppearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexCheckEditorAppearance2.FontData.SizeInPoints = 11.0!
        JalnorexCheckEditorAppearance2.TextHAlignAsString = "Right"
        JalnorexCheckEditorAppearance2.TextVAlignAsString = "Middle"
        Me.chkKappuKijunYuko.Appearance = JalnorexCheckEditorAppearance2
        Me.chkKappuKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.Location = New System.Drawing.Point(228, 8)
        Me.chkKappuKijunYuko.Name = "chkKappuKijunYuko"
        Me.chkKappuKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunYuko.TabIndex = 0
        Me.chkKappuKijunYuko.Text = "有"
        '
        'JalnorexLabel110
        '
        JalnorexLabelAppearance16.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance16.TextHAlignAsString = "Center"
        JalnorexLabelAppearance16.TextVAlignAsString = "Middle"
        Me.JalnorexLabel110.Appearance = JalnorexLabelAppearance16
        Me.JalnorexLabel110.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel110.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel110.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel110.Location = New System.Drawing.Point(216, 3)
        Me.JalnorexLabel110.Name = "JalnorexLabel110"
        Me.JalnorexLabel110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel110.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel110.TabIndex = 1220
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.JalnorexHorizontal
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(379, 562)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexPanel9
        '
        Me.JalnorexPanel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel9.AutoScroll = True
        Me.JalnorexPanel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexLine59)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexLine58)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexLine57)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexLine55)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel6)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel7)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel8)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel1)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel2)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel3)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel5)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel4)
        Me.JalnorexPanel9.Controls.Add(Me.lblYokunenSofu)
        Me.JalnorexPanel9.Controls.Add(Me.pnlSofu)
        Me.JalnorexPanel9.Controls.Add(Me.lblSofuYohiKbn)
        Me.JalnorexPanel9.Controls.Add(Me.JalnorexPanel12)
        Me.JalnorexPanel9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JalnorexPanel9.Location = New System.Drawing.Point(8, 0)
        Me.JalnorexPanel9.Name = "JalnorexPanel9"
        Me.JalnorexPanel9.Size = New System.Drawing.Size(840, 504)
        Me.JalnorexPanel9.TabIndex = 0
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.JalnorexVertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(786, 56)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine59.TabIndex = 1400
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.JalnorexVertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(755, 56)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine58.TabIndex = 1399
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.JalnorexVertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(723, 56)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine57.TabIndex = 1397
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.JalnorexVertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(692, 56)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine55.TabIndex = 1398
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexPanel6
        '
        Me.JalnorexPanel6.Controls.Add(Me.txtSeiriCode)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel5)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel10)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel38)
        Me.JalnorexPanel6.Controls.Add(Me.lblKbn3)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel37)
        Me.JalnorexPanel6.Controls.Add(Me.lblKbn2)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel36)
        Me.JalnorexPanel6.Controls.Add(Me.lblKbn1)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel35)
        Me.JalnorexPanel6.Controls.Add(Me.lblSodan)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel34)
        Me.JalnorexPanel6.Controls.Add(Me.lblShidoDate)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel28)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel27)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel26)
        Me.JalnorexPanel6.Controls.Add(Me.lblShoryakuDate)
        Me.JalnorexPanel6.Controls.Add(Me.lblKakunin)
        Me.JalnorexPanel6.Controls.Add(Me.lblTsushinHidukeran)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel22)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel19)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel15)
        Me.JalnorexPanel6.Controls.Add(Me.lblKyokuShitei)
        Me.JalnorexPanel6.Controls.Add(Me.lblChoShitei)
        Me.JalnorexPanel6.Controls.Add(Me.lblShido)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel14)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLabel7)
        Me.JalnorexPanel6.Controls.Add(Me.lblShinkokuKbn)
        Me.JalnorexPanel6.Controls.Add(Me.lblShinkokuDate)
        Me.JalnorexPanel6.Controls.Add(Me.txtYohi)
        Me.JalnorexPanel6.Controls.Add(Me.txtShokan)
        Me.JalnorexPanel6.Controls.Add(Me.lblSeiriCode)
        Me.JalnorexPanel6.Controls.Add(Me.lblYohi)
        Me.JalnorexPanel6.Controls.Add(Me.lblShokan)
        Me.JalnorexPanel6.Controls.Add(Me.lblIchirenCode)
        Me.JalnorexPanel6.Controls.Add(Me.lblZeimushoShoriran)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLine47)
        Me.JalnorexPanel6.Location = New System.Drawing.Point(471, 83)
        Me.JalnorexPanel6.Name = "JalnorexPanel6"
        Me.JalnorexPanel6.Size = New System.Drawing.Size(352, 254)
        Me.JalnorexPanel6.TabIndex = 3
        '
        'txtSeiriCode
        '
        Me.txtSeiriCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriCode.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtSeiriCode.Location = New System.Drawing.Point(169, 36)
        Me.txtSeiriCode.Name = "txtSeiriCode"
        Me.txtSeiriCode.ReadOnly = True
        Me.txtSeiriCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSeiriCode.Size = New System.Drawing.Size(160, 21)
        Me.txtSeiriCode.TabIndex = 1261
        Me.txtSeiriCode.TabStop = False
        Me.txtSeiriCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSeiriCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLabel5
        '
        JalnorexLabelAppearance17.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance17.TextHAlignAsString = "Center"
        JalnorexLabelAppearance17.TextVAlignAsString = "Middle"
        Me.JalnorexLabel5.Appearance = JalnorexLabelAppearance17
        Me.JalnorexLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel5.JustifyPaddingLeft = 10
        Me.JalnorexLabel5.JustifyPaddingRight = 10
        Me.JalnorexLabel5.Location = New System.Drawing.Point(153, 31)
        Me.JalnorexLabel5.Name = "JalnorexLabel5"
        Me.JalnorexLabel5.Size = New System.Drawing.Size(195, 30)
        Me.JalnorexLabel5.TabIndex = 1260
        '
        'JalnorexLabel10
        '
        JalnorexLabelAppearance18.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance18.TextHAlignAsString = "Center"
        JalnorexLabelAppearance18.TextVAlignAsString = "Middle"
        Me.JalnorexLabel10.Appearance = JalnorexLabelAppearance18
        Me.JalnorexLabel10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel10.JustifyPaddingLeft = 10
        Me.JalnorexLabel10.JustifyPaddingRight = 10
        Me.JalnorexLabel10.Location = New System.Drawing.Point(153, 60)
        Me.JalnorexLabel10.Name = "JalnorexLabel10"
        Me.JalnorexLabel10.Size = New System.Drawing.Size(195, 30)
        Me.JalnorexLabel10.TabIndex = 1259
        '
        'JalnorexLabel38
        '
        JalnorexLabelAppearance19.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance19.TextHAlignAsString = "Center"
        JalnorexLabelAppearance19.TextVAlignAsString = "Middle"
        Me.JalnorexLabel38.Appearance = JalnorexLabelAppearance19
        Me.JalnorexLabel38.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel38.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel38.JustifyPaddingLeft = 10
        Me.JalnorexLabel38.JustifyPaddingRight = 10
        Me.JalnorexLabel38.Location = New System.Drawing.Point(314, 214)
        Me.JalnorexLabel38.Name = "JalnorexLabel38"
        Me.JalnorexLabel38.Size = New System.Drawing.Size(34, 36)
        Me.JalnorexLabel38.TabIndex = 1257
        '
        'lblKbn3
        '
        JalnorexLabelAppearance20.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance20.TextHAlignAsString = "Center"
        JalnorexLabelAppearance20.TextVAlignAsString = "Middle"
        Me.lblKbn3.Appearance = JalnorexLabelAppearance20
        Me.lblKbn3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn3.JustifyPaddingLeft = 10
        Me.lblKbn3.JustifyPaddingRight = 10
        Me.lblKbn3.Location = New System.Drawing.Point(314, 197)
        Me.lblKbn3.Name = "lblKbn3"
        Me.lblKbn3.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn3.TabIndex = 1256
        Me.lblKbn3.Text = "区分3"
        '
        'JalnorexLabel37
        '
        JalnorexLabelAppearance21.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance21.TextHAlignAsString = "Center"
        JalnorexLabelAppearance21.TextVAlignAsString = "Middle"
        Me.JalnorexLabel37.Appearance = JalnorexLabelAppearance21
        Me.JalnorexLabel37.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel37.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel37.JustifyPaddingLeft = 10
        Me.JalnorexLabel37.JustifyPaddingRight = 10
        Me.JalnorexLabel37.Location = New System.Drawing.Point(281, 214)
        Me.JalnorexLabel37.Name = "JalnorexLabel37"
        Me.JalnorexLabel37.Size = New System.Drawing.Size(34, 36)
        Me.JalnorexLabel37.TabIndex = 1255
        '
        'lblKbn2
        '
        JalnorexLabelAppearance22.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance22.TextHAlignAsString = "Center"
        JalnorexLabelAppearance22.TextVAlignAsString = "Middle"
        Me.lblKbn2.Appearance = JalnorexLabelAppearance22
        Me.lblKbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn2.JustifyPaddingLeft = 10
        Me.lblKbn2.JustifyPaddingRight = 10
        Me.lblKbn2.Location = New System.Drawing.Point(281, 197)
        Me.lblKbn2.Name = "lblKbn2"
        Me.lblKbn2.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn2.TabIndex = 1254
        Me.lblKbn2.Text = "区分2"
        '
        'JalnorexLabel36
        '
        JalnorexLabelAppearance23.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance23.TextHAlignAsString = "Center"
        JalnorexLabelAppearance23.TextVAlignAsString = "Middle"
        Me.JalnorexLabel36.Appearance = JalnorexLabelAppearance23
        Me.JalnorexLabel36.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel36.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel36.JustifyPaddingLeft = 10
        Me.JalnorexLabel36.JustifyPaddingRight = 10
        Me.JalnorexLabel36.Location = New System.Drawing.Point(249, 214)
        Me.JalnorexLabel36.Name = "JalnorexLabel36"
        Me.JalnorexLabel36.Size = New System.Drawing.Size(34, 36)
        Me.JalnorexLabel36.TabIndex = 1253
        '
        'lblKbn1
        '
        JalnorexLabelAppearance24.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance24.TextHAlignAsString = "Center"
        JalnorexLabelAppearance24.TextVAlignAsString = "Middle"
        Me.lblKbn1.Appearance = JalnorexLabelAppearance24
        Me.lblKbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn1.JustifyPaddingLeft = 10
        Me.lblKbn1.JustifyPaddingRight = 10
        Me.lblKbn1.Location = New System.Drawing.Point(249, 197)
        Me.lblKbn1.Name = "lblKbn1"
        Me.lblKbn1.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn1.TabIndex = 1252
        Me.lblKbn1.Text = "区分1"
        '
        'JalnorexLabel35
        '
        JalnorexLabelAppearance25.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance25.TextHAlignAsString = "Center"
        JalnorexLabelAppearance25.TextVAlignAsString = "Middle"
        Me.JalnorexLabel35.Appearance = JalnorexLabelAppearance25
        Me.JalnorexLabel35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel35.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel35.JustifyPaddingLeft = 10
        Me.JalnorexLabel35.JustifyPaddingRight = 10
        Me.JalnorexLabel35.Location = New System.Drawing.Point(216, 214)
        Me.JalnorexLabel35.Name = "JalnorexLabel35"
        Me.JalnorexLabel35.Size = New System.Drawing.Size(34, 36)
        Me.JalnorexLabel35.TabIndex = 1251
        '
        'lblSodan
        '
        JalnorexLabelAppearance26.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance26.TextHAlignAsString = "Center"
        JalnorexLabelAppearance26.TextVAlignAsString = "Middle"
        Me.lblSodan.Appearance = JalnorexLabelAppearance26
        Me.lblSodan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSodan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSodan.JustifyPaddingLeft = 10
        Me.lblSodan.JustifyPaddingRight = 10
        Me.lblSodan.Location = New System.Drawing.Point(216, 197)
        Me.lblSodan.Name = "lblSodan"
        Me.lblSodan.Size = New System.Drawing.Size(34, 18)
        Me.lblSodan.TabIndex = 1250
        Me.lblSodan.Text = "相談"
        '
        'JalnorexLabel34
        '
        JalnorexLabelAppearance27.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance27.TextHAlignAsString = "Left"
        JalnorexLabelAppearance27.TextVAlignAsString = "Middle"
        Me.JalnorexLabel34.Appearance = JalnorexLabelAppearance27
        Me.JalnorexLabel34.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel34.JustifyPaddingLeft = 10
        Me.JalnorexLabel34.JustifyPaddingRight = 10
        Me.JalnorexLabel34.Location = New System.Drawing.Point(24, 214)
        Me.JalnorexLabel34.Name = "JalnorexLabel34"
        Me.JalnorexLabel34.Size = New System.Drawing.Size(193, 36)
        Me.JalnorexLabel34.TabIndex = 1249
        Me.JalnorexLabel34.Text = "平成                "
        '
        'lblShidoDate
        '
        JalnorexLabelAppearance28.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance28.TextHAlignAsString = "Center"
        JalnorexLabelAppearance28.TextVAlignAsString = "Middle"
        Me.lblShidoDate.Appearance = JalnorexLabelAppearance28
        Me.lblShidoDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShidoDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShidoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidoDate.JustifyPaddingLeft = 10
        Me.lblShidoDate.JustifyPaddingRight = 10
        Me.lblShidoDate.Location = New System.Drawing.Point(24, 197)
        Me.lblShidoDate.Name = "lblShidoDate"
        Me.lblShidoDate.Size = New System.Drawing.Size(193, 18)
        Me.lblShidoDate.TabIndex = 1245
        Me.lblShidoDate.Text = "指   導   年   月    日"
        '
        'JalnorexLabel28
        '
        JalnorexLabelAppearance29.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance29.TextHAlignAsString = "Center"
        JalnorexLabelAppearance29.TextVAlignAsString = "Middle"
        Me.JalnorexLabel28.Appearance = JalnorexLabelAppearance29
        Me.JalnorexLabel28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel28.JustifyPaddingLeft = 10
        Me.JalnorexLabel28.JustifyPaddingRight = 10
        Me.JalnorexLabel28.Location = New System.Drawing.Point(212, 152)
        Me.JalnorexLabel28.Name = "JalnorexLabel28"
        Me.JalnorexLabel28.Size = New System.Drawing.Size(136, 46)
        Me.JalnorexLabel28.TabIndex = 1244
        Me.JalnorexLabel28.Text = "    年　 月 　日"
        '
        'JalnorexLabel27
        '
        JalnorexLabelAppearance30.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance30.TextHAlignAsString = "Center"
        JalnorexLabelAppearance30.TextVAlignAsString = "Middle"
        Me.JalnorexLabel27.Appearance = JalnorexLabelAppearance30
        Me.JalnorexLabel27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel27.JustifyPaddingLeft = 10
        Me.JalnorexLabel27.JustifyPaddingRight = 10
        Me.JalnorexLabel27.Location = New System.Drawing.Point(153, 152)
        Me.JalnorexLabel27.Name = "JalnorexLabel27"
        Me.JalnorexLabel27.Size = New System.Drawing.Size(60, 46)
        Me.JalnorexLabel27.TabIndex = 1243
        '
        'JalnorexLabel26
        '
        JalnorexLabelAppearance31.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance31.TextHAlignAsString = "Center"
        JalnorexLabelAppearance31.TextVAlignAsString = "Middle"
        Me.JalnorexLabel26.Appearance = JalnorexLabelAppearance31
        Me.JalnorexLabel26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel26.JustifyPaddingLeft = 10
        Me.JalnorexLabel26.JustifyPaddingRight = 10
        Me.JalnorexLabel26.Location = New System.Drawing.Point(24, 152)
        Me.JalnorexLabel26.Name = "JalnorexLabel26"
        Me.JalnorexLabel26.Size = New System.Drawing.Size(130, 46)
        Me.JalnorexLabel26.TabIndex = 1242
        Me.JalnorexLabel26.Text = "   年　 月 　日"
        '
        'lblShoryakuDate
        '
        JalnorexLabelAppearance32.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance32.TextHAlignAsString = "Center"
        JalnorexLabelAppearance32.TextVAlignAsString = "Middle"
        Me.lblShoryakuDate.Appearance = JalnorexLabelAppearance32
        Me.lblShoryakuDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShoryakuDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShoryakuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoryakuDate.JustifyPaddingLeft = 10
        Me.lblShoryakuDate.JustifyPaddingRight = 10
        Me.lblShoryakuDate.Location = New System.Drawing.Point(212, 135)
        Me.lblShoryakuDate.Name = "lblShoryakuDate"
        Me.lblShoryakuDate.Size = New System.Drawing.Size(136, 18)
        Me.lblShoryakuDate.TabIndex = 1241
        Me.lblShoryakuDate.Text = "省  略  年  月  日"
        '
        'lblKakunin
        '
        JalnorexLabelAppearance33.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance33.TextHAlignAsString = "Center"
        JalnorexLabelAppearance33.TextVAlignAsString = "Middle"
        Me.lblKakunin.Appearance = JalnorexLabelAppearance33
        Me.lblKakunin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin.JustifyPaddingLeft = 10
        Me.lblKakunin.JustifyPaddingRight = 10
        Me.lblKakunin.Location = New System.Drawing.Point(153, 135)
        Me.lblKakunin.Name = "lblKakunin"
        Me.lblKakunin.Size = New System.Drawing.Size(60, 18)
        Me.lblKakunin.TabIndex = 1240
        Me.lblKakunin.Text = "確認印"
        '
        'lblTsushinHidukeran
        '
        JalnorexLabelAppearance34.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance34.TextHAlignAsString = "Center"
        JalnorexLabelAppearance34.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran.Appearance = JalnorexLabelAppearance34
        Me.lblTsushinHidukeran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran.Location = New System.Drawing.Point(24, 135)
        Me.lblTsushinHidukeran.Name = "lblTsushinHidukeran"
        Me.lblTsushinHidukeran.Size = New System.Drawing.Size(130, 18)
        Me.lblTsushinHidukeran.TabIndex = 1239
        Me.lblTsushinHidukeran.Text = "通  信  日  付  印"
        '
        'JalnorexLabel22
        '
        JalnorexLabelAppearance35.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance35.TextHAlignAsString = "Center"
        JalnorexLabelAppearance35.TextVAlignAsString = "Middle"
        Me.JalnorexLabel22.Appearance = JalnorexLabelAppearance35
        Me.JalnorexLabel22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel22.JustifyPaddingLeft = 10
        Me.JalnorexLabel22.JustifyPaddingRight = 10
        Me.JalnorexLabel22.Location = New System.Drawing.Point(271, 106)
        Me.JalnorexLabel22.Name = "JalnorexLabel22"
        Me.JalnorexLabel22.Size = New System.Drawing.Size(77, 30)
        Me.JalnorexLabel22.TabIndex = 1238
        '
        'JalnorexLabel19
        '
        JalnorexLabelAppearance36.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance36.TextHAlignAsString = "Center"
        JalnorexLabelAppearance36.TextVAlignAsString = "Middle"
        Me.JalnorexLabel19.Appearance = JalnorexLabelAppearance36
        Me.JalnorexLabel19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel19.JustifyPaddingLeft = 10
        Me.JalnorexLabel19.JustifyPaddingRight = 10
        Me.JalnorexLabel19.Location = New System.Drawing.Point(153, 106)
        Me.JalnorexLabel19.Name = "JalnorexLabel19"
        Me.JalnorexLabel19.Size = New System.Drawing.Size(60, 30)
        Me.JalnorexLabel19.TabIndex = 1236
        '
        'JalnorexLabel15
        '
        JalnorexLabelAppearance37.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance37.TextHAlignAsString = "Center"
        JalnorexLabelAppearance37.TextVAlignAsString = "Middle"
        Me.JalnorexLabel15.Appearance = JalnorexLabelAppearance37
        Me.JalnorexLabel15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel15.JustifyPaddingLeft = 10
        Me.JalnorexLabel15.JustifyPaddingRight = 10
        Me.JalnorexLabel15.Location = New System.Drawing.Point(24, 106)
        Me.JalnorexLabel15.Name = "JalnorexLabel15"
        Me.JalnorexLabel15.Size = New System.Drawing.Size(130, 30)
        Me.JalnorexLabel15.TabIndex = 1235
        '
        'lblKyokuShitei
        '
        JalnorexLabelAppearance38.BorderColor = System.Drawing.Color.Black
        JalnorexLabelAppearance38.TextHAlignAsString = "Center"
        JalnorexLabelAppearance38.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei.Appearance = JalnorexLabelAppearance38
    End Sub

End Class
