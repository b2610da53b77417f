Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzV272Fuhyo2
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナーで生成されたコード "

	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine45.TabIndex = 610
        Me.JalnorexLine45.TabStop = False
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku161.Appearance = Appearance1
        Me.lblFhyo2Kingaku161.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku161.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku161.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku161.JustifyFull = True
        Me.lblFhyo2Kingaku161.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku161.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku161.Location = New System.Drawing.Point(120, 623)
        Me.lblFhyo2Kingaku161.Name = "lblFhyo2Kingaku161"
        Me.lblFhyo2Kingaku161.Size = New System.Drawing.Size(410, 40)
        Me.lblFhyo2Kingaku161.TabIndex = 608
		Me.lblFhyo2Kingaku161.Text = "⑭のうち、課税売上げにのみ要するもの"
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine48.Location = New System.Drawing.Point(120, 662)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(410, 40)
        Me.JalnorexLine48.TabIndex = 628
        Me.JalnorexLine48.TabStop = False
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine46.Location = New System.Drawing.Point(120, 701)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(410, 40)
        Me.JalnorexLine46.TabIndex = 613
        Me.JalnorexLine46.TabStop = False
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine43.Location = New System.Drawing.Point(80, 740)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(450, 40)
        Me.JalnorexLine43.TabIndex = 614
        Me.JalnorexLine43.TabStop = False
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.lblKingaku)
        Me.pnlHeader.Controls.Add(Me.lblKomoku)
        Me.pnlHeader.Location = New System.Drawing.Point(17, 36)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(736, 40)
        Me.pnlHeader.TabIndex = 62
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 38)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(739, 2)
        Me.JalnorexLine42.TabIndex = 536
        Me.JalnorexLine42.TabStop = False
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance2
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 30
        Me.lblKingaku.JustifyPaddingRight = 30
        Me.lblKingaku.Location = New System.Drawing.Point(559, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(177, 40)
        Me.lblKingaku.TabIndex = 1
		Me.lblKingaku.Text = "金額"
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance4
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 100
        Me.lblKomoku.JustifyPaddingRight = 100
        Me.lblKomoku.Location = New System.Drawing.Point(0, 0)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(560, 40)
        Me.lblKomoku.TabIndex = 0
		Me.lblKomoku.Text = "項目"
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(16, 35)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(738, 42)
        Me.JalnorexLine39.TabIndex = 533
        Me.JalnorexLine39.TabStop = False
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 857
        Me.uclFixGuide.TabStop = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.JalnorexLine39)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272Fuhyo2"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine39, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFhyo2Kingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub

#End Region
End Class
