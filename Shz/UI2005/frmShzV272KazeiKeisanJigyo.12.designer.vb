Partial Class frmShzV272KazeiKeisanJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart12()
		Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.BusinessTax1AYenLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.BusinessTax1AYenLabel.Location = New System.Drawing.Point(217, -2)
		Me.BusinessTax1AYenLabel.Name = "lblJigyoKazei1AYen"
		Me.BusinessTax1AYenLabel.Size = New System.Drawing.Size(164, 40)
		Me.BusinessTax1AYenLabel.TabIndex = 860
		Me.BusinessTax1AYenLabel.Text = "円"
		appearance90.BorderColor = System.Drawing.Color.Black
		appearance90.TextHAlignAsString = "Center"
		appearance90.TextVAlignAsString = "Middle"
		Me.lblSasihikiKingakuNo.Appearance = appearance90
		Me.lblSasihikiKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblSasihikiKingakuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblSasihikiKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSasihikiKingakuNo.Location = New System.Drawing.Point(184, 157)
		Me.lblSasihikiKingakuNo.Name = "lblSasihikiKingakuNo"
		Me.lblSasihikiKingakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSasihikiKingakuNo.Size = New System.Drawing.Size(34, 25)
		Me.lblSasihikiKingakuNo.TabIndex = 857
		Me.lblSasihikiKingakuNo.Text = "⑦"
		appearance95.BorderColor = System.Drawing.Color.Black
		appearance95.TextHAlignAsString = "Center"
		appearance95.TextVAlignAsString = "Middle"
		Me.lblSasihikiGenkaNo.Appearance = appearance95
		Me.lblSasihikiGenkaNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblSasihikiGenkaNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblSasihikiGenkaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSasihikiGenkaNo.Location = New System.Drawing.Point(184, 133)
		Me.lblSasihikiGenkaNo.Name = "lblSasihikiGenkaNo"
		Me.lblSasihikiGenkaNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSasihikiGenkaNo.Size = New System.Drawing.Size(34, 25)
		Me.lblSasihikiGenkaNo.TabIndex = 856
		Me.lblSasihikiGenkaNo.Text = "⑥"
		appearance96.BorderColor = System.Drawing.Color.Black
		appearance96.TextHAlignAsString = "Center"
		appearance96.TextVAlignAsString = "Middle"
		Me.lblKimatsuTanaNo.Appearance = appearance96
		Me.lblKimatsuTanaNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKimatsuTanaNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblKimatsuTanaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKimatsuTanaNo.Location = New System.Drawing.Point(184, 109)
		Me.lblKimatsuTanaNo.Name = "lblKimatsuTanaNo"
		Me.lblKimatsuTanaNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblKimatsuTanaNo.Size = New System.Drawing.Size(34, 25)
		Me.lblKimatsuTanaNo.TabIndex = 855
		Me.lblKimatsuTanaNo.Text = "⑤"
		appearance97.BorderColor = System.Drawing.Color.Black
		appearance97.TextHAlignAsString = "Center"
		appearance97.TextVAlignAsString = "Middle"
		Me.lblUriageGenkaShoKeiNo.Appearance = appearance97
		Me.lblUriageGenkaShoKeiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblUriageGenkaShoKeiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblUriageGenkaShoKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblUriageGenkaShoKeiNo.Location = New System.Drawing.Point(184, 85)
		Me.lblUriageGenkaShoKeiNo.Name = "lblUriageGenkaShoKeiNo"
		Me.lblUriageGenkaShoKeiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUriageGenkaShoKeiNo.Size = New System.Drawing.Size(34, 25)
		Me.lblUriageGenkaShoKeiNo.TabIndex = 853
		Me.lblUriageGenkaShoKeiNo.Text = "④"
		appearance98.BorderColor = System.Drawing.Color.Black
		appearance98.TextHAlignAsString = "Center"
		appearance98.TextVAlignAsString = "Middle"
		Me.lblSiireKingakuNo.Appearance = appearance98
		Me.lblSiireKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblSiireKingakuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblSiireKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSiireKingakuNo.Location = New System.Drawing.Point(184, 61)
		Me.lblSiireKingakuNo.Name = "lblSiireKingakuNo"
		Me.lblSiireKingakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSiireKingakuNo.Size = New System.Drawing.Size(34, 25)
		Me.lblSiireKingakuNo.TabIndex = 852
		Me.lblSiireKingakuNo.Text = "③"
		appearance99.BorderColor = System.Drawing.Color.Black
		appearance99.TextHAlignAsString = "Center"
		appearance99.TextVAlignAsString = "Middle"
		Me.lblKishuTanaNo.Appearance = appearance99
		Me.lblKishuTanaNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKishuTanaNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblKishuTanaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKishuTanaNo.Location = New System.Drawing.Point(184, 37)
		Me.lblKishuTanaNo.Name = "lblKishuTanaNo"
		Me.lblKishuTanaNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblKishuTanaNo.Size = New System.Drawing.Size(34, 25)
		Me.lblKishuTanaNo.TabIndex = 851
		Me.lblKishuTanaNo.Text = "②"
		appearance100.BorderColor = System.Drawing.Color.Black
		appearance100.TextHAlignAsString = "Center"
		appearance100.TextVAlignAsString = "Middle"
		Me.lblUriageKingakuNo.Appearance = appearance100
		Me.lblUriageKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblUriageKingakuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblUriageKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblUriageKingakuNo.Location = New System.Drawing.Point(184, -2)
		Me.lblUriageKingakuNo.Name = "lblUriageKingakuNo"
		Me.lblUriageKingakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUriageKingakuNo.Size = New System.Drawing.Size(34, 40)
		Me.lblUriageKingakuNo.TabIndex = 850
		Me.lblUriageKingakuNo.Text = "①"
		appearance101.BorderColor = System.Drawing.Color.Black
		appearance101.TextHAlignAsString = "Center"
		appearance101.TextVAlignAsString = "Middle"
		Me.lblUriageKingaku.Appearance = appearance101
		Me.lblUriageKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblUriageKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblUriageKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblUriageKingaku.Location = New System.Drawing.Point(4, -2)
		Me.lblUriageKingaku.Name = "lblUriageKingaku"
		Me.lblUriageKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUriageKingaku.Size = New System.Drawing.Size(181, 40)
		Me.lblUriageKingaku.TabIndex = 839
		Me.lblUriageKingaku.Text = "    売 上（収入）金 額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    （雑 収 入 を 含 む）"
		appearance102.BorderColor = System.Drawing.Color.Black
		appearance102.TextHAlignAsString = "Center"
		appearance102.TextVAlignAsString = "Middle"
		Me.lblUriageGenka.Appearance = appearance102
		Me.lblUriageGenka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblUriageGenka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblUriageGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblUriageGenka.Location = New System.Drawing.Point(4, 37)
		Me.lblUriageGenka.Name = "lblUriageGenka"
		Me.lblUriageGenka.Size = New System.Drawing.Size(32, 121)
		Me.lblUriageGenka.TabIndex = 838
		Me.lblUriageGenka.Text = "売上原価"
		Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine50.Location = New System.Drawing.Point(184, 661)
		Me.JalnorexLine50.Name = "JalnorexLine50"
		Me.JalnorexLine50.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine50.TabIndex = 992
		Me.JalnorexLine50.TabStop = False
		Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine49.Location = New System.Drawing.Point(184, 517)
		Me.JalnorexLine49.Name = "JalnorexLine49"
		Me.JalnorexLine49.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine49.TabIndex = 997
		Me.JalnorexLine49.TabStop = False
		Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine48.Location = New System.Drawing.Point(184, 541)
		Me.JalnorexLine48.Name = "JalnorexLine48"
		Me.JalnorexLine48.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine48.TabIndex = 997
		Me.JalnorexLine48.TabStop = False
		Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine47.Location = New System.Drawing.Point(184, 565)
		Me.JalnorexLine47.Name = "JalnorexLine47"
		Me.JalnorexLine47.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine47.TabIndex = 996
		Me.JalnorexLine47.TabStop = False
		Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine46.Location = New System.Drawing.Point(184, 589)
		Me.JalnorexLine46.Name = "JalnorexLine46"
		Me.JalnorexLine46.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine46.TabIndex = 995
		Me.JalnorexLine46.TabStop = False
		Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine45.Location = New System.Drawing.Point(184, 613)
		Me.JalnorexLine45.Name = "JalnorexLine45"
		Me.JalnorexLine45.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine45.TabIndex = 994
		Me.JalnorexLine45.TabStop = False
		Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine44.Location = New System.Drawing.Point(184, 637)
		Me.JalnorexLine44.Name = "JalnorexLine44"
		Me.JalnorexLine44.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine44.TabIndex = 993
		Me.JalnorexLine44.TabStop = False
		Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine43.Location = New System.Drawing.Point(184, 685)
		Me.JalnorexLine43.Name = "JalnorexLine43"
		Me.JalnorexLine43.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine43.TabIndex = 992
		Me.JalnorexLine43.TabStop = False
		Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine42.Location = New System.Drawing.Point(184, 709)
		Me.JalnorexLine42.Name = "JalnorexLine42"
		Me.JalnorexLine42.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine42.TabIndex = 991
		Me.JalnorexLine42.TabStop = False
		Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine41.Location = New System.Drawing.Point(184, 493)
		Me.JalnorexLine41.Name = "JalnorexLine41"
		Me.JalnorexLine41.Size = New System.Drawing.Size(34, 25)
		Me.JalnorexLine41.TabIndex = 990
		Me.JalnorexLine41.TabStop = False
		Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine30.Location = New System.Drawing.Point(544, 40)
		Me.JalnorexLine30.Name = "JalnorexLine30"
		Me.JalnorexLine30.Size = New System.Drawing.Size(160, 21)
		Me.JalnorexLine30.TabIndex = 912
		Me.JalnorexLine30.TabStop = False
		Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine6.Location = New System.Drawing.Point(543, 37)
		Me.JalnorexLine6.Name = "JalnorexLine6"
		Me.JalnorexLine6.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine6.TabIndex = 876
		Me.JalnorexLine6.TabStop = False
		Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.DotLine
		Me.JalnorexLine40.Location = New System.Drawing.Point(3, -2)
		Me.JalnorexLine40.Name = "JalnorexLine40"
		Me.JalnorexLine40.Size = New System.Drawing.Size(705, 810)
		Me.JalnorexLine40.TabIndex = 838
		Me.JalnorexLine40.TabStop = False
		Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
		Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
		Me.uclFixGuide.FixGuideString = ""
		Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
		Me.uclFixGuide.Name = "uclFixGuide"
		Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
		Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
		Me.uclFixGuide.TabIndex = 107
		Me.uclFixGuide.TabStop = False
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Controls.Add(Me.pnlMain)
		Me.Controls.Add(Me.pnlHeader)
		Me.Controls.Add(Me.lblJigyoSyotoku)
		Me.Controls.Add(Me.lblKazeiTorihikiJigyo)
		Me.Controls.Add(Me.uclFixGuide)
		Me.Name = "frmShzV272KazeiKeisanJigyo"
		Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
		Me.Controls.SetChildIndex(Me.lblKazeiTorihikiJigyo, 0)
		Me.Controls.SetChildIndex(Me.lblJigyoSyotoku, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		Me.Controls.SetChildIndex(Me.pnlHeader, 0)
		Me.Controls.SetChildIndex(Me.pnlMain, 0)
		Me.pnlHeader.ResumeLayout(False)
		Me.pnlMain.ResumeLayout(False)
		Me.pnlMain.PerformLayout()
		CType(Me.txtJigyoKazei33A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazeiName30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazeiName29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazeiName28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazeiName27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazeiName26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazeiName25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei30C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei30B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei30A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei20C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei15B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei14B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei13B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei32C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei32B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei32A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei31C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei31B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei31A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei29C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei29B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei29A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei28C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei28B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei28A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei27C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei27B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei27A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei26B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei26A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei26C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei25B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei25A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei25C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei24B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei24A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei22B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei22A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei23C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei23B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei23A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei21C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei21B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei21A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei18B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei18A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei19B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei19A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei19C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei20A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei17C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei17A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei16C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei16A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei20B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei15A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei14A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei13A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei12B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei12A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei11B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei11A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei10A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei9C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei8C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei2A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJigyoKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
