Partial Public Class frmShzV272KazeiShiire
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    '直接現在のコードエディタで変更しないでください。
    'フォーム デザイナーを使用している以降の変更は失われます。

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        Dim appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(511, 201)
        Me.JalnorexLine4.TabIndex = 24
        Me.JalnorexLine4.TabStop = False
        '
        'lblShouhizeigaku1
        '
        appearance81.TextHAlignAsString = "Center"
        appearance81.TextVAlignAsString = "Middle"
        Me.lblShouhizeigaku1.Appearance = appearance81
        Me.lblShouhizeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShouhizeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShouhizeigaku1.Location = New System.Drawing.Point(15, 786)
        Me.lblShouhizeigaku1.Name = "lblShouhizeigaku1"
        Me.lblShouhizeigaku1.Size = New System.Drawing.Size(30, 198)
        Me.lblShouhizeigaku1.TabIndex = 23
        Me.lblShouhizeigaku1.Text = "課税仕入れに係る消費税額の計算"
        '
        'lblShouhizeigaku
        '
        appearance82.TextHAlignAsString = "Center"
        appearance82.TextVAlignAsString = "Middle"
        Me.lblShouhizeigaku.Appearance = appearance82
        Me.lblShouhizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShouhizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShouhizeigaku.Location = New System.Drawing.Point(2, 786)
        Me.lblShouhizeigaku.Name = "lblShouhizeigaku"
        Me.lblShouhizeigaku.Size = New System.Drawing.Size(59, 198)
        Me.lblShouhizeigaku.TabIndex = 23
        '
        'lblKazeiShiireKingaku16
        '
        appearance83.TextHAlignAsString = "Center"
        appearance83.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku16.Appearance = appearance83
        Me.lblKazeiShiireKingaku16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku16.JustifyFull = True
        Me.lblKazeiShiireKingaku16.JustifyPaddingLeft = 50
        Me.lblKazeiShiireKingaku16.JustifyPaddingRight = 50
        Me.lblKazeiShiireKingaku16.Location = New System.Drawing.Point(0, 736)
        Me.lblKazeiShiireKingaku16.Name = "lblKazeiShiireKingaku16"
        Me.lblKazeiShiireKingaku16.Size = New System.Drawing.Size(569, 50)
        Me.lblKazeiShiireKingaku16.TabIndex = 22
        Me.lblKazeiShiireKingaku16.Text = "課税仕入高の合計額（③＋⑥＋⑨＋⑫＋⑮）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Corner1
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 588)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine3.TabIndex = 21
        Me.JalnorexLine3.TabStop = False
        '
        'lblKazeiShiireKingaku15
        '
        appearance84.TextHAlignAsString = "Center"
        appearance84.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku15.Appearance = appearance84
        Me.lblKazeiShiireKingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku15.JustifyFull = True
        Me.lblKazeiShiireKingaku15.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku15.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku15.Location = New System.Drawing.Point(54, 687)
        Me.lblKazeiShiireKingaku15.Name = "lblKazeiShiireKingaku15"
        Me.lblKazeiShiireKingaku15.Size = New System.Drawing.Size(520, 50)
        Me.lblKazeiShiireKingaku15.TabIndex = 20
        Me.lblKazeiShiireKingaku15.Text = "差引課税仕入高（⑬－⑭）"
        '
        'lblKazeiShiireKingaku14
        '
        appearance85.TextHAlignAsString = "Center"
        appearance85.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku14.Appearance = appearance85
        Me.lblKazeiShiireKingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14.JustifyFull = True
        Me.lblKazeiShiireKingaku14.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku14.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku14.Location = New System.Drawing.Point(54, 638)
        Me.lblKazeiShiireKingaku14.Name = "lblKazeiShiireKingaku14"
        Me.lblKazeiShiireKingaku14.Size = New System.Drawing.Size(520, 50)
        Me.lblKazeiShiireKingaku14.TabIndex = 19
        Me.lblKazeiShiireKingaku14.Text = "⑬のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku13
        '
        appearance86.TextHAlignAsString = "Center"
        appearance86.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13.Appearance = appearance86
        Me.lblKazeiShiireKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13.JustifyFull = True
        Me.lblKazeiShiireKingaku13.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku13.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku13.Location = New System.Drawing.Point(54, 589)
        Me.lblKazeiShiireKingaku13.Name = "lblKazeiShiireKingaku13"
        Me.lblKazeiShiireKingaku13.Size = New System.Drawing.Size(520, 50)
        Me.lblKazeiShiireKingaku13.TabIndex = 18
        Me.lblKazeiShiireKingaku13.Text = "業務用固定資産等の取得費"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Corner1
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 441)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine2.TabIndex = 17
        Me.JalnorexLine2.TabStop = False
        '
        'lblKazeiShiireKingaku12
        '
        appearance87.TextHAlignAsString = "Center"
        appearance87.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku12.Appearance = appearance87
        Me.lblKazeiShiireKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12.JustifyFull = True
        Me.lblKazeiShiireKingaku12.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku12.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku12.Location = New System.Drawing.Point(54, 540)
        Me.lblKazeiShiireKingaku12.Name = "lblKazeiShiireKingaku12"
        Me.lblKazeiShiireKingaku12.Size = New System.Drawing.Size(520, 50)
        Me.lblKazeiShiireKingaku12.TabIndex = 16
        Me.lblKazeiShiireKingaku12.Text = "差引課税仕入高（⑩－⑪）"
        '
        'lblKazeiShiireKingaku11
        '
        appearance88.TextHAlignAsString = "Center"
        appearance88.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku11.Appearance = appearance88
        Me.lblKazeiShiireKingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11.JustifyFull = True
        Me.lblKazeiShiireKingaku11.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku11.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku11.Location = New System.Drawing.Point(54, 491)
        Me.lblKazeiShiireKingaku11.Name = "lblKazeiShiireKingaku11"
        Me.lblKazeiShiireKingaku11.Size = New System.Drawing.Size(520, 50)
        Me.lblKazeiShiireKingaku11.TabIndex = 15
        Me.lblKazeiShiireKingaku11.Text = "⑩のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku10
        '
        appearance89.TextHAlignAsString = "Center"
        appearance89.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku10.Appearance = appearance89
        Me.lblKazeiShiireKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku10.JustifyFull = True
        Me.lblKazeiShiireKingaku10.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku10.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku10.Location = New System.Drawing.Point(54, 442)
        Me.lblKazeiShiireKingaku10.Name = "lblKazeiShiireKingaku10"
        Me.lblKazeiShiireKingaku10.Size = New System.Drawing.Size(520, 50)
        Me.lblKazeiShiireKingaku10.TabIndex = 14
        Me.lblKazeiShiireKingaku10.Text = "損益計算書の仕入金額と経費の金額の合計額"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Corner1
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 294)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine1.TabIndex = 13
        Me.JalnorexLine1.TabStop = False
        '
        'AgricultureLabel
        '
        appearance90.TextHAlignAsString = "Center"
        appearance90.TextVAlignAsString = "Middle"
        Me.AgricultureLabel.Appearance = appearance90
        Me.AgricultureLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgricultureLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AgricultureLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgricultureLabel.Location = New System.Drawing.Point(29, 147)
        Me.AgricultureLabel.Name = "lblNougyo"
        Me.AgricultureLabel.Size = New System.Drawing.Size(30, 148)
        Me.AgricultureLabel.TabIndex = 6
        '
        'SalesLabel
        '
        appearance91.TextHAlignAsString = "Center"
        appearance91.TextVAlignAsString = "Middle"
        Me.SalesLabel.Appearance = appearance91
        Me.SalesLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.SalesLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SalesLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalesLabel.Location = New System.Drawing.Point(29, 0)
        Me.SalesLabel.Name = "lblEigyo"
        Me.SalesLabel.Size = New System.Drawing.Size(30, 148)
        Me.SalesLabel.TabIndex = 2
        Me.SalesLabel.Text = "営  業  等  "
        '
        'lblShiiredaka
        '
        appearance92.TextHAlignAsString = "Center"
        appearance92.TextVAlignAsString = "Middle"
        Me.lblShiiredaka.Appearance = appearance92
        Me.lblShiiredaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiiredaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShiiredaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiiredaka.Location = New System.Drawing.Point(0, 0)
        Me.lblShiiredaka.Name = "lblShiiredaka"
        Me.lblShiiredaka.Size = New System.Drawing.Size(30, 295)
        Me.lblShiiredaka.TabIndex = 1
        Me.lblShiiredaka.Text = "事業所得に係る課税仕入高"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Corner1
        Me.JalnorexLine24.Location = New System.Drawing.Point(58, 98)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine24.TabIndex = 73
        Me.JalnorexLine24.TabStop = False
        '
        'lblKazeiShiireKingaku2_1
        '
        appearance93.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku2_1.Appearance = appearance93
        Me.lblKazeiShiireKingaku2_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku2_1.JustifyFull = True
        Me.lblKazeiShiireKingaku2_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku2_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku2_1.Location = New System.Drawing.Point(54, 56)
        Me.lblKazeiShiireKingaku2_1.Name = "lblKazeiShiireKingaku2_1"
        Me.lblKazeiShiireKingaku2_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku2_1.TabIndex = 4
        Me.lblKazeiShiireKingaku2_1.Text = "①のうち、課税仕入れにならないもの"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Corner1
        Me.JalnorexLine23.Location = New System.Drawing.Point(58, 49)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine23.TabIndex = 71
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Corner1
        Me.JalnorexLine22.Location = New System.Drawing.Point(58, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine22.TabIndex = 63
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal1
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(24, 39)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(776, 2)
        Me.JalnorexLine37.TabIndex = 555
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical1
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(799, 39)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(2, 31)
        Me.JalnorexLine32.TabIndex = 557
        Me.JalnorexLine32.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 859
        Me.uclFixGuide.TabStop = False
        '
        'frmShzV272KazeiShiire
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.JalnorexLine32)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.JalnorexLine37)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272KazeiShiire"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine37, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlBody, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine32, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        CType(Me.txtKazeiShiireShotokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKaribarai.ResumeLayout(False)
        CType(Me.txtKazeiShiireKaribarai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiire16Zeikomi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
