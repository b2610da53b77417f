Partial Public Class frmShz10PerFuhyo42
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerFuhyo42))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblZeiritsuC1
        '
        Me.lblZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC1.Location = New System.Drawing.Point(501, 2)
        Me.lblZeiritsuC1.Name = "lblZeiritsuC1"
        Me.lblZeiritsuC1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC1.TabIndex = 868
        Me.lblZeiritsuC1.Text = "税率6.3％適用分"
        '
        'lblZeiritsuB2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblZeiritsuB2.Appearance = Appearance3
        Me.lblZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB2.Location = New System.Drawing.Point(340, 22)
        Me.lblZeiritsuB2.Name = "lblZeiritsuB2"
        Me.lblZeiritsuB2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB2.TabIndex = 867
        Me.lblZeiritsuB2.Text = "Ｂ"
        '
        'lblZeiritsuB1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = Appearance4
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(340, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB1.TabIndex = 866
        Me.lblZeiritsuB1.Text = "税率４％適用分"
        '
        'lblZeiritsuA2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblZeiritsuA2.Appearance = Appearance5
        Me.lblZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA2.Location = New System.Drawing.Point(179, 22)
        Me.lblZeiritsuA2.Name = "lblZeiritsuA2"
        Me.lblZeiritsuA2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA2.TabIndex = 865
        Me.lblZeiritsuA2.Text = "Ａ"
        '
        'lblZeiritsuA1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = Appearance7
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(179, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA1.TabIndex = 864
        Me.lblZeiritsuA1.Text = "税率３％適用分"
        '
        'CategoryLabel
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.CategoryLabel.Appearance = Appearance8
        Me.CategoryLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CategoryLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CategoryLabel.JustifyFull = True
        Me.CategoryLabel.JustifyPaddingLeft = 20
        Me.CategoryLabel.JustifyPaddingRight = 20
        Me.CategoryLabel.Location = New System.Drawing.Point(2, 2)
        Me.CategoryLabel.Name = "CategoryLabel"
        Me.CategoryLabel.Size = New System.Drawing.Size(176, 40)
        Me.CategoryLabel.TabIndex = 863
        Me.CategoryLabel.Text = "区分"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedCenter
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine46.TabIndex = 862
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedCenter
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine44.TabIndex = 861
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidDot
        Me.JalnorexLine42.Location = New System.Drawing.Point(1, 40)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(735, 1)
        Me.JalnorexLine42.TabIndex = 534
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidHorizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(40, -150)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine43.TabIndex = 594
        Me.JalnorexLine43.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 859
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance6
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(606, 16)
        Me.lblTitle2.TabIndex = 861
        Me.lblTitle2.Text = "付表４－２　税率別消費税額計算表 兼 地方消費税の課税標準となる消費税額計算表"
        '
        'lblTitle1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance9
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 860
        Me.lblTitle1.Text = "第４－(７)号様式"
        '
        'lblTitle3
        '
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(92, 52)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(380, 16)
        Me.lblTitle3.TabIndex = 862
        Me.lblTitle3.Text = "〔経過措置対象課税資産の譲渡等を含む課税期間用〕"
        '
        'frmShz10PerFuhyo42
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.pnlTableHeader)
        Me.Controls.Add(Me.pnlTableBody)
        Me.Name = "frmShz10PerFuhyo42"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.pnlTableBody, 0)
        Me.Controls.SetChildIndex(Me.pnlTableHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle3, 0)
        Me.pnlTableBody.ResumeLayout(False)
        CType(Me.txtFhyo4_2Kingaku1_1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku1_1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku1_1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku1_1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku8X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku7X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku6X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku5X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku4X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku3X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_2Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTableHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
