#Region "Usings"

Imports Jalnorex.Ixvorio.Framework.Data

Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

#End Region

Partial Class frmShz10PerFuhyo52
	Inherits frmShz8PerTreePageBase

#Region "Windows Form デザイナーで生成されたコード "

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart23()
		Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.lblInput1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblInput1Komoku.JustifyFull = True
		Me.lblInput1Komoku.JustifyPaddingLeft = 20
		Me.lblInput1Komoku.JustifyPaddingRight = 20
		Me.lblInput1Komoku.Location = New System.Drawing.Point(2, 2)
		Me.lblInput1Komoku.Name = "lblInput1Komoku"
		Me.lblInput1Komoku.Size = New System.Drawing.Size(176, 40)
		Me.lblInput1Komoku.TabIndex = 2
		Me.lblInput1Komoku.Text = "項目"
		Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.ShortSpace
		Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
		Me.JalnorexLine5.Name = "JalnorexLine5"
		Me.JalnorexLine5.Size = New System.Drawing.Size(1, 369)
		Me.JalnorexLine5.TabIndex = 51
		Me.JalnorexLine5.TabStop = False
		Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
		Me.JalnorexLine6.Location = New System.Drawing.Point(0, 42)
		Me.JalnorexLine6.Name = "JalnorexLine6"
		Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
		Me.JalnorexLine6.TabIndex = 52
		Me.JalnorexLine6.TabStop = False
		Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
		Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.ShortSpace
		Me.JalnorexLine4.LineWidth = 2
		Me.JalnorexLine4.Location = New System.Drawing.Point(821, 2)
		Me.JalnorexLine4.Name = "JalnorexLine4"
		Me.JalnorexLine4.Size = New System.Drawing.Size(2, 367)
		Me.JalnorexLine4.TabIndex = 11
		Me.JalnorexLine4.TabStop = False
		Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
		Me.JalnorexLine3.LineWidth = 2
		Me.JalnorexLine3.Location = New System.Drawing.Point(2, 369)
		Me.JalnorexLine3.Name = "JalnorexLine3"
		Me.JalnorexLine3.Size = New System.Drawing.Size(821, 2)
		Me.JalnorexLine3.TabIndex = 38
		Me.JalnorexLine3.TabStop = False
		Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
		Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
		Me.JalnorexLine2.LineWidth = 2
		Me.JalnorexLine2.Location = New System.Drawing.Point(2, 0)
		Me.JalnorexLine2.Name = "JalnorexLine2"
		Me.JalnorexLine2.Size = New System.Drawing.Size(821, 2)
		Me.JalnorexLine2.TabIndex = 1
		Me.JalnorexLine2.TabStop = False
		Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Left
		Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.ShortSpace
		Me.JalnorexLine1.LineWidth = 2
		Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
		Me.JalnorexLine1.Name = "JalnorexLine1"
		Me.JalnorexLine1.Size = New System.Drawing.Size(2, 371)
		Me.JalnorexLine1.TabIndex = 0
		Me.JalnorexLine1.TabStop = False
		appearance1.TextHAlignAsString = "Center"
		appearance1.TextVAlignAsString = "Middle"
		Me.lblFhyo5_2Kingaku2x2.Appearance = appearance1
		Me.lblFhyo5_2Kingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblFhyo5_2Kingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFhyo5_2Kingaku2x2.JustifyFull = True
		Me.lblFhyo5_2Kingaku2x2.JustifyPaddingLeft = 1
		Me.lblFhyo5_2Kingaku2x2.JustifyPaddingRight = 1
		Me.lblFhyo5_2Kingaku2x2.Location = New System.Drawing.Point(0, 249)
		Me.lblFhyo5_2Kingaku2x2.Name = "lblFhyo5_2Kingaku2x2"
		Me.lblFhyo5_2Kingaku2x2.Size = New System.Drawing.Size(155, 20)
		Me.lblFhyo5_2Kingaku2x2.TabIndex = 17
		Me.lblFhyo5_2Kingaku2x2.Text = "係る消費税額"
		appearance2.TextHAlignAsString = "Center"
		appearance2.TextVAlignAsString = "Middle"
		Me.lblFhyo5_2Kingaku4x3.Appearance = appearance2
		Me.lblFhyo5_2Kingaku4x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblFhyo5_2Kingaku4x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFhyo5_2Kingaku4x3.JustifyFull = True
		Me.lblFhyo5_2Kingaku4x3.JustifyPaddingLeft = 1
		Me.lblFhyo5_2Kingaku4x3.JustifyPaddingRight = 1
		Me.lblFhyo5_2Kingaku4x3.Location = New System.Drawing.Point(2, 349)
		Me.lblFhyo5_2Kingaku4x3.Name = "lblFhyo5_2Kingaku4x3"
		Me.lblFhyo5_2Kingaku4x3.Size = New System.Drawing.Size(155, 20)
		Me.lblFhyo5_2Kingaku4x3.TabIndex = 32
		Me.lblFhyo5_2Kingaku4x3.Text = "（①＋②－③）"
		Me.lblInput1Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.lblInput1Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblInput1Title.Location = New System.Drawing.Point(2, 2)
		Me.lblInput1Title.Name = "lblInput1Title"
		Me.lblInput1Title.Size = New System.Drawing.Size(696, 16)
		Me.lblInput1Title.TabIndex = 0
		Me.lblInput1Title.Text = "Ⅰ 控除対象仕入税額の計算の基礎となる消費税額"
		Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTitle2.Location = New System.Drawing.Point(4, 28)
		Me.lblTitle2.Name = "lblTitle2"
		Me.lblTitle2.Size = New System.Drawing.Size(300, 16)
		Me.lblTitle2.TabIndex = 61
		Me.lblTitle2.Text = "付表５－２　控除対象仕入税額等の計算表"
		Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTitle3.Location = New System.Drawing.Point(89, 48)
		Me.lblTitle3.Name = "lblTitle3"
		Me.lblTitle3.Size = New System.Drawing.Size(380, 16)
		Me.lblTitle3.TabIndex = 62
		Me.lblTitle3.Text = "〔経過措置対象課税資産の譲渡等を含む課税期間用〕"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Controls.Add(Me.lblTitle3)
		Me.Controls.Add(Me.lblTitle2)
		Me.Controls.Add(Me.pnlBase)
		Me.Controls.Add(Me.lblTitle1)
		Me.Controls.Add(Me.uclFixGuide)
		Me.Name = "frmShz10PerFuhyo52"
		Me.Size = New System.Drawing.Size(850, 591)
		Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
		Me.Controls.SetChildIndex(Me.lblTitle1, 0)
		Me.Controls.SetChildIndex(Me.pnlBase, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		Me.Controls.SetChildIndex(Me.lblTitle2, 0)
		Me.Controls.SetChildIndex(Me.lblTitle3, 0)
		Me.pnlBase.ResumeLayout(False)
		Me.pnlInput3Sub3x2x3.ResumeLayout(False)
		CType(Me.txtFhyo5_2Keisanshiki37X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku37C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku37B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku37A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku37X, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlInput3Sub3x2x2.ResumeLayout(False)
		CType(Me.txtFhyo5_2Kingaku36X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku36C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku36B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku36A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku35X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku35C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku35B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku35A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku33X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku33C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku33B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku33A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku30X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku30C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku30B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku30A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku26X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku26C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku26B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku26A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku34C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku34B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku34A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku34X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku32C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku32B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku32A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku32X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku31C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku31B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku31A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku31X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku29C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku29B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku29A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku29X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku28C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku28B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku28A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku28X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku27C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku27B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku27A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku27X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku25C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku25B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku25A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku25X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku24C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku24B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku24A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku24X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku23C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku23B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku23A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku23X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku22C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku22B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku22X, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlInput3Sub3x2x1.ResumeLayout(False)
		CType(Me.txtFhyo5_2Kingaku21C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku21B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku21X, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlInput3Sub3x1.ResumeLayout(False)
		CType(Me.txtFhyo5_2Kingaku20C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku20B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku20X, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlInput3Sub2.ResumeLayout(False)
		CType(Me.txtFhyo5_2Kingaku19X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku19C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku19B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku18C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku18B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku17C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku17B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku16C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku16B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku15A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku14A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku13A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku18X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku17X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku16X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlInput3Sub1.ResumeLayout(False)
		CType(Me.txtFhyo5_2Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku12A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku11A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku10B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku10A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku10X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku8X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku7X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku6X, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlInput2.ResumeLayout(False)
		CType(Me.txtFhyo5_2Shiireritsu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku5X, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlInput1.ResumeLayout(False)
		CType(Me.txtFhyo4_2Kingaku1_1C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo4_2Kingaku1_1X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo4_2Kingaku1_1B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo4_2Kingaku1_1A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo4_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo4_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo4_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo4_2Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku4X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku3X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku2X, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFhyo5_2Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
