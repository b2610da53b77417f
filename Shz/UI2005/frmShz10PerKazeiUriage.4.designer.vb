Partial Class frmShz10PerKazeiUriage
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageKingaku13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageZeikomi13)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiUriageKariuke12)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageZeikomi11)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiUriageKariuke13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11x2)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageZeikomi11)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11x1)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageZeikomi12)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageKingaku11)
        Me.pnlInput6.Controls.Add(Me.txtKazeiUriageKingaku12)
        Me.pnlInput6.Location = New System.Drawing.Point(0, 760)
        Me.pnlInput6.Name = "pnlInput6"
        Me.pnlInput6.Size = New System.Drawing.Size(989, 497)
        Me.pnlInput6.TabIndex = 100
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 193)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1041, 1)
        Me.JalnorexLine40.TabIndex = 1801
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1041, 1)
        Me.JalnorexLine22.TabIndex = 1908
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine160.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine160.LineWidth = 2
        Me.JalnorexLine160.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine160.TabIndex = 1878
        Me.JalnorexLine160.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(987, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 497)
        Me.JalnorexLine46.TabIndex = 2014
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiUriageKingaku13x3
        '
        Me.lblKazeiUriageKingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13x3.Location = New System.Drawing.Point(12, 473)
        Me.lblKazeiUriageKingaku13x3.Name = "lblKazeiUriageKingaku13x3"
        Me.lblKazeiUriageKingaku13x3.Size = New System.Drawing.Size(243, 18)
        Me.lblKazeiUriageKingaku13x3.TabIndex = 2013
        Me.lblKazeiUriageKingaku13x3.Text = "を加算して計算します。"
        '
        'lblKazeiUriageKingaku13x2
        '
        Me.lblKazeiUriageKingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13x2.Location = New System.Drawing.Point(12, 456)
        Me.lblKazeiUriageKingaku13x2.Name = "lblKazeiUriageKingaku13x2"
        Me.lblKazeiUriageKingaku13x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku13x2.TabIndex = 2011
        Me.lblKazeiUriageKingaku13x2.Text = "用分欄の金額に課税売上げに係る仮受消費税等の金額"
        '
        'lblKazeiUriageKingaku13x1
        '
        Me.lblKazeiUriageKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13x1.Location = New System.Drawing.Point(12, 439)
        Me.lblKazeiUriageKingaku13x1.Name = "lblKazeiUriageKingaku13x1"
        Me.lblKazeiUriageKingaku13x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku13x1.TabIndex = 2012
        Me.lblKazeiUriageKingaku13x1.Text = "　税抜経理方式によっている場合、⑩標準税率7.8%適"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 345)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1041, 1)
        Me.JalnorexLine43.TabIndex = 1801
        Me.JalnorexLine43.TabStop = False
        '
        'lblKazeiUriageKingaku12x3
        '
        Me.lblKazeiUriageKingaku12x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12x3.Location = New System.Drawing.Point(8, 321)
        Me.lblKazeiUriageKingaku12x3.Name = "lblKazeiUriageKingaku12x3"
        Me.lblKazeiUriageKingaku12x3.Size = New System.Drawing.Size(243, 18)
        Me.lblKazeiUriageKingaku12x3.TabIndex = 2010
        Me.lblKazeiUriageKingaku12x3.Text = "額を加算して計算します。"
        '
        'lblKazeiUriageKingaku12x2
        '
        Me.lblKazeiUriageKingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12x2.Location = New System.Drawing.Point(8, 304)
        Me.lblKazeiUriageKingaku12x2.Name = "lblKazeiUriageKingaku12x2"
        Me.lblKazeiUriageKingaku12x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku12x2.TabIndex = 2008
        Me.lblKazeiUriageKingaku12x2.Text = "適用分欄の金額に課税売上げに係る仮受消費税等の金"
        '
        'lblKazeiUriageKingaku12x1
        '
        Me.lblKazeiUriageKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12x1.Location = New System.Drawing.Point(8, 287)
        Me.lblKazeiUriageKingaku12x1.Name = "lblKazeiUriageKingaku12x1"
        Me.lblKazeiUriageKingaku12x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku12x1.TabIndex = 2009
        Me.lblKazeiUriageKingaku12x1.Text = "　税抜経理方式によっている場合、⑩軽減税率6.24%"
        '
        'YenUnitLabel5
        '
        Me.YenUnitLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenUnitLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel5.Location = New System.Drawing.Point(972, 44)
        Me.YenUnitLabel5.Name = "lblYen5"
        Me.YenUnitLabel5.Size = New System.Drawing.Size(13, 11)
        Me.YenUnitLabel5.TabIndex = 2007
        Me.YenUnitLabel5.Text = "円"
        '
        'lblKazeiUriageZeikomi13
        '
        Me.lblKazeiUriageZeikomi13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi13.Location = New System.Drawing.Point(210, 401)
        Me.lblKazeiUriageZeikomi13.Name = "lblKazeiUriageZeikomi13"
        Me.lblKazeiUriageZeikomi13.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiUriageZeikomi13.TabIndex = 2006
        Me.lblKazeiUriageZeikomi13.Text = "円 Ｘ 100 / 110"
        '
        'lblKazeiUriageZeikomi12
        '
        Me.lblKazeiUriageZeikomi12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi12.Location = New System.Drawing.Point(210, 248)
        Me.lblKazeiUriageZeikomi12.Name = "lblKazeiUriageZeikomi12"
        Me.lblKazeiUriageZeikomi12.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiUriageZeikomi12.TabIndex = 2005
        Me.lblKazeiUriageZeikomi12.Text = "円 Ｘ 100 / 108"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(415, 41)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 497)
        Me.JalnorexLine57.TabIndex = 2003
        Me.JalnorexLine57.TabStop = False
        '
        'lblKazeiUriageKingaku11x3
        '
        Me.lblKazeiUriageKingaku11x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11x3.Location = New System.Drawing.Point(8, 168)
        Me.lblKazeiUriageKingaku11x3.Name = "lblKazeiUriageKingaku11x3"
        Me.lblKazeiUriageKingaku11x3.Size = New System.Drawing.Size(243, 18)
        Me.lblKazeiUriageKingaku11x3.TabIndex = 2002
        Me.lblKazeiUriageKingaku11x3.Text = "加算して計算します。"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(2, 495)
        Me.JalnorexLine53.TabIndex = 2000
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.Location = New System.Drawing.Point(394, 41)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 497)
        Me.JalnorexLine36.TabIndex = 1917
        Me.JalnorexLine36.TabStop = False
        '
        'lblHeaderJoto6
        '
        appearance33.TextHAlignAsString = "Left"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblHeaderJoto6.Appearance = appearance33
        Me.lblHeaderJoto6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderJoto6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderJoto6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderJoto6.JustifyPaddingLeft = 50
        Me.lblHeaderJoto6.JustifyPaddingRight = 50
        Me.lblHeaderJoto6.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderJoto6.Name = "lblHeaderJoto6"
        Me.lblHeaderJoto6.Size = New System.Drawing.Size(376, 42)
        Me.lblHeaderJoto6.TabIndex = 1909
        Me.lblHeaderJoto6.Text = "(6)課税資産の譲渡等の対価の額の計算"
        '
        'JalnorexLine212
        '
        Me.JalnorexLine212.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine212.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine212.LineWidth = 2
        Me.JalnorexLine212.Location = New System.Drawing.Point(0, 495)
        Me.JalnorexLine212.Name = "JalnorexLine212"
        Me.JalnorexLine212.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine212.TabIndex = 38
        Me.JalnorexLine212.TabStop = False
        '
        'lblKazeiUriageKingaku11No
        '
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku11No.Appearance = appearance34
        Me.lblKazeiUriageKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11No.Location = New System.Drawing.Point(397, 42)
        Me.lblKazeiUriageKingaku11No.Name = "lblKazeiUriageKingaku11No"
        Me.lblKazeiUriageKingaku11No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiUriageKingaku11No.TabIndex = 25
        Me.lblKazeiUriageKingaku11No.Text = "⑪"
        '
        'lblKazeiUriageKingaku12No
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku12No.Appearance = appearance35
        Me.lblKazeiUriageKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12No.Location = New System.Drawing.Point(397, 194)
        Me.lblKazeiUriageKingaku12No.Name = "lblKazeiUriageKingaku12No"
        Me.lblKazeiUriageKingaku12No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiUriageKingaku12No.TabIndex = 33
        Me.lblKazeiUriageKingaku12No.Text = "⑫"
        '
        'lblKazeiUriageKingaku13No
        '
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku13No.Appearance = appearance36
        Me.lblKazeiUriageKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13No.Location = New System.Drawing.Point(397, 345)
        Me.lblKazeiUriageKingaku13No.Name = "lblKazeiUriageKingaku13No"
        Me.lblKazeiUriageKingaku13No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiUriageKingaku13No.TabIndex = 1904
        Me.lblKazeiUriageKingaku13No.Text = "⑬"
        '
        'lblKazeiUriageKingaku11
        '
        appearance37.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku11.Appearance = appearance37
        Me.lblKazeiUriageKingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11.Location = New System.Drawing.Point(418, 47)
        Me.lblKazeiUriageKingaku11.Name = "lblKazeiUriageKingaku11"
        Me.lblKazeiUriageKingaku11.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKingaku11.TabIndex = 1789
        Me.lblKazeiUriageKingaku11.Text = "（１円未満の端数切捨て）"
        '
        'pnlKazeiUriageKariuke11
        '
        Me.pnlKazeiUriageKariuke11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiUriageKariuke11.Controls.Add(Me.txtKazeiUriageKariuke11)
        Me.pnlKazeiUriageKariuke11.Controls.Add(Me.lblKazeiUriageKariuke11)
        Me.pnlKazeiUriageKariuke11.Location = New System.Drawing.Point(24, 47)
        Me.pnlKazeiUriageKariuke11.Name = "pnlKazeiUriageKariuke11"
        Me.pnlKazeiUriageKariuke11.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiUriageKariuke11.TabIndex = 41
        '
        'txtKazeiUriageKariuke11
        '
        Me.txtKazeiUriageKariuke11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKariuke11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKariuke11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke11.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiUriageKariuke11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke11.Name = "txtKazeiUriageKariuke11"
        Me.txtKazeiUriageKariuke11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKariuke11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKariuke11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke11.TabIndex = 41
        Me.txtKazeiUriageKariuke11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKariuke11.Value = Nothing
        '
        'lblKazeiUriageKariuke11
        '
        appearance38.TextHAlignAsString = "Right"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKariuke11.Appearance = appearance38
        Me.lblKazeiUriageKariuke11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKariuke11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKariuke11.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiUriageKariuke11.Name = "lblKazeiUriageKariuke11"
        Me.lblKazeiUriageKariuke11.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKariuke11.TabIndex = 0
        Me.lblKazeiUriageKariuke11.Text = "８％分の仮受消費税等"
        '
        'txtKazeiUriageKingaku13
        '
        Me.txtKazeiUriageKingaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13.Location = New System.Drawing.Point(633, 409)
        Me.txtKazeiUriageKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku13.Name = "txtKazeiUriageKingaku13"
        Me.txtKazeiUriageKingaku13.ReadOnly = True
        Me.txtKazeiUriageKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13.TabIndex = 49
        Me.txtKazeiUriageKingaku13.TabStop = False
        Me.txtKazeiUriageKingaku13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku12
        '
        appearance39.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku12.Appearance = appearance39
        Me.lblKazeiUriageKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageKingaku12.Location = New System.Drawing.Point(415, 200)
        Me.lblKazeiUriageKingaku12.Name = "lblKazeiUriageKingaku12"
        Me.lblKazeiUriageKingaku12.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKingaku12.TabIndex = 1789
        Me.lblKazeiUriageKingaku12.Text = "（１円未満の端数切捨て）"
        '
        'txtKazeiUriageZeikomi13
        '
        Me.txtKazeiUriageZeikomi13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageZeikomi13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageZeikomi13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageZeikomi13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi13.Location = New System.Drawing.Point(68, 396)
        Me.txtKazeiUriageZeikomi13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageZeikomi13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageZeikomi13.Name = "txtKazeiUriageZeikomi13"
        Me.txtKazeiUriageZeikomi13.ReadOnly = True
        Me.txtKazeiUriageZeikomi13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageZeikomi13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageZeikomi13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi13.TabIndex = 48
        Me.txtKazeiUriageZeikomi13.TabStop = False
        Me.txtKazeiUriageZeikomi13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageZeikomi13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlKazeiUriageKariuke12
        '
        Me.pnlKazeiUriageKariuke12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiUriageKariuke12.Controls.Add(Me.txtKazeiUriageKariuke12)
        Me.pnlKazeiUriageKariuke12.Controls.Add(Me.lblKazeiUriageKariuke12)
        Me.pnlKazeiUriageKariuke12.Location = New System.Drawing.Point(24, 199)
        Me.pnlKazeiUriageKariuke12.Name = "pnlKazeiUriageKariuke12"
        Me.pnlKazeiUriageKariuke12.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiUriageKariuke12.TabIndex = 44
        '
        'txtKazeiUriageKariuke12
        '
        Me.txtKazeiUriageKariuke12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke12.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKariuke12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKariuke12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke12.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiUriageKariuke12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke12.Name = "txtKazeiUriageKariuke12"
        Me.txtKazeiUriageKariuke12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKariuke12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKariuke12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke12.TabIndex = 44
        Me.txtKazeiUriageKariuke12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKariuke12.Value = Nothing
        '
        'lblKazeiUriageKariuke12
        '
        appearance40.TextHAlignAsString = "Right"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKariuke12.Appearance = appearance40
        Me.lblKazeiUriageKariuke12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKariuke12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKariuke12.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiUriageKariuke12.Name = "lblKazeiUriageKariuke12"
        Me.lblKazeiUriageKariuke12.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKariuke12.TabIndex = 537
        Me.lblKazeiUriageKariuke12.Text = "軽減税率８％分の仮受消費税等"
        '
        'lblKazeiUriageZeikomi11
        '
        Me.lblKazeiUriageZeikomi11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageZeikomi11.Location = New System.Drawing.Point(210, 97)
        Me.lblKazeiUriageZeikomi11.Name = "lblKazeiUriageZeikomi11"
        Me.lblKazeiUriageZeikomi11.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiUriageZeikomi11.TabIndex = 1791
        Me.lblKazeiUriageZeikomi11.Text = "円 Ｘ 100 / 108"
        '
        'pnlKazeiUriageKariuke13
        '
        Me.pnlKazeiUriageKariuke13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiUriageKariuke13.Controls.Add(Me.lblKazeiUriageKariuke13)
        Me.pnlKazeiUriageKariuke13.Controls.Add(Me.txtKazeiUriageKariuke13)
        Me.pnlKazeiUriageKariuke13.Location = New System.Drawing.Point(24, 351)
        Me.pnlKazeiUriageKariuke13.Name = "pnlKazeiUriageKariuke13"
        Me.pnlKazeiUriageKariuke13.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiUriageKariuke13.TabIndex = 47
        '
        'lblKazeiUriageKariuke13
        '
        appearance41.TextHAlignAsString = "Right"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKariuke13.Appearance = appearance41
        Me.lblKazeiUriageKariuke13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKariuke13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKariuke13.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiUriageKariuke13.Name = "lblKazeiUriageKariuke13"
        Me.lblKazeiUriageKariuke13.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKariuke13.TabIndex = 539
        Me.lblKazeiUriageKariuke13.Text = "１０％分の仮受消費税等"
        '
        'txtKazeiUriageKariuke13
        '
        Me.txtKazeiUriageKariuke13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKariuke13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKariuke13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke13.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiUriageKariuke13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke13.Name = "txtKazeiUriageKariuke13"
        Me.txtKazeiUriageKariuke13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKariuke13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKariuke13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke13.TabIndex = 47
        Me.txtKazeiUriageKariuke13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKariuke13.Value = Nothing
        '
        'lblKazeiUriageKingaku13
        '
        appearance42.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku13.Appearance = appearance42
        Me.lblKazeiUriageKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageKingaku13.Location = New System.Drawing.Point(415, 352)
        Me.lblKazeiUriageKingaku13.Name = "lblKazeiUriageKingaku13"
        Me.lblKazeiUriageKingaku13.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKingaku13.TabIndex = 1896
        Me.lblKazeiUriageKingaku13.Text = "（１円未満の端数切捨て）"
        '
        'lblKazeiUriageKingaku11x2
        '
        Me.lblKazeiUriageKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11x2.Location = New System.Drawing.Point(8, 151)
        Me.lblKazeiUriageKingaku11x2.Name = "lblKazeiUriageKingaku11x2"
        Me.lblKazeiUriageKingaku11x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku11x2.TabIndex = 1814
        Me.lblKazeiUriageKingaku11x2.Text = "分欄の金額に課税売上げに係る仮受消費税等の金額を"
        '
        'txtKazeiUriageZeikomi11
        '
        Me.txtKazeiUriageZeikomi11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))

    End Sub

End Class
