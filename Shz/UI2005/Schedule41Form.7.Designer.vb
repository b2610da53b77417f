Partial Public Class frmShz10PerFuhyo41
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerFuhyo41))
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        JalnorexLine45.Location = New System.Drawing.Point(2, 0)
        JalnorexLine45.Name = "JalnorexLine45"
        JalnorexLine45.Size = New System.Drawing.Size(820, 2)
        JalnorexLine45.TabIndex = 860
        JalnorexLine45.TabStop = False
        JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        JalnorexLine48.Name = "JalnorexLine48"
        JalnorexLine48.Size = New System.Drawing.Size(1, 40)
        JalnorexLine48.TabIndex = 876
        JalnorexLine48.TabStop = False
        JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        JalnorexLine49.Location = New System.Drawing.Point(499, 0)
        JalnorexLine49.Name = "JalnorexLine49"
        JalnorexLine49.Size = New System.Drawing.Size(1, 40)
        JalnorexLine49.TabIndex = 875
        JalnorexLine49.TabStop = False
        JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        JalnorexLine50.Location = New System.Drawing.Point(339, -329)
        JalnorexLine50.Name = "JalnorexLine50"
        JalnorexLine50.Size = New System.Drawing.Size(1, 698)
        JalnorexLine50.TabIndex = 874
        JalnorexLine50.TabStop = False
        JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        JalnorexLine51.Location = New System.Drawing.Point(178, 0)
        JalnorexLine51.Name = "JalnorexLine51"
        JalnorexLine51.Size = New System.Drawing.Size(1, 40)
        JalnorexLine51.TabIndex = 873
        JalnorexLine51.TabStop = False
        JalnorexLine47.Dock = System.Windows.Forms.DockStyle.Bottom
        JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        JalnorexLine47.LineWidth = 2
        JalnorexLine47.Location = New System.Drawing.Point(2, 39)
        JalnorexLine47.Name = "JalnorexLine47"
        JalnorexLine47.Size = New System.Drawing.Size(820, 2)
        JalnorexLine47.TabIndex = 872
        JalnorexLine47.TabStop = False
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        lblTotalF2.Appearance = Appearance1
        lblTotalF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblTotalF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTotalF2.Location = New System.Drawing.Point(662, 22)
        lblTotalF2.Name = "lblTotalF2"
        lblTotalF2.Size = New System.Drawing.Size(160, 20)
        lblTotalF2.TabIndex = 871
        lblTotalF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        lblTotalF1.Appearance = Appearance2
        lblTotalF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblTotalF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTotalF1.Location = New System.Drawing.Point(662, 2)
        lblTotalF1.Name = "lblTotalF1"
        lblTotalF1.Size = New System.Drawing.Size(160, 20)
        lblTotalF1.TabIndex = 870
        lblTotalF1.Text = "合計 Ｆ"
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        lblZeiritsuE2.Appearance = Appearance3
        lblZeiritsuE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuE2.Location = New System.Drawing.Point(501, 22)
        lblZeiritsuE2.Name = "lblZeiritsuE2"
        lblZeiritsuE2.Size = New System.Drawing.Size(160, 20)
        lblZeiritsuE2.TabIndex = 869
        lblZeiritsuE2.Text = "Ｅ"
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        lblZeiritsuE1.Appearance = Appearance4
        lblZeiritsuE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuE1.Location = New System.Drawing.Point(501, 2)
        lblZeiritsuE1.Name = "lblZeiritsuE1"
        lblZeiritsuE1.Size = New System.Drawing.Size(160, 20)
        lblZeiritsuE1.TabIndex = 868
        lblZeiritsuE1.Text = "税率7.8％適用分"
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        lblZeiritsuD2.Appearance = Appearance5
        lblZeiritsuD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuD2.Location = New System.Drawing.Point(340, 22)
        lblZeiritsuD2.Name = "lblZeiritsuD2"
        lblZeiritsuD2.Size = New System.Drawing.Size(160, 20)
        lblZeiritsuD2.TabIndex = 867
        lblZeiritsuD2.Text = "Ｄ"
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        lblZeiritsuD1.Appearance = Appearance6
        lblZeiritsuD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuD1.Location = New System.Drawing.Point(340, 2)
        lblZeiritsuD1.Name = "lblZeiritsuD1"
        lblZeiritsuD1.Size = New System.Drawing.Size(160, 20)
        lblZeiritsuD1.TabIndex = 866
        lblZeiritsuD1.Text = "税率6.24％適用分"
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        lblZeiritsuX2.Appearance = Appearance7
        lblZeiritsuX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuX2.Location = New System.Drawing.Point(179, 22)
        lblZeiritsuX2.Name = "lblZeiritsuX2"
        lblZeiritsuX2.Size = New System.Drawing.Size(160, 20)
        lblZeiritsuX2.TabIndex = 865
        lblZeiritsuX2.Text = "Ｘ"
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        lblZeiritsuX1.Appearance = Appearance8
        lblZeiritsuX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuX1.Location = New System.Drawing.Point(179, 2)
        lblZeiritsuX1.Name = "lblZeiritsuX1"
        lblZeiritsuX1.Size = New System.Drawing.Size(160, 20)
        lblZeiritsuX1.TabIndex = 864
        lblZeiritsuX1.Text = "旧税率分小計"
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        lblKbn.Appearance = Appearance9
        lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKbn.JustifyFull = True
        lblKbn.JustifyPaddingLeft = 20
        lblKbn.JustifyPaddingRight = 20
        lblKbn.Location = New System.Drawing.Point(2, 2)
        lblKbn.Name = "lblKbn"
        lblKbn.Size = New System.Drawing.Size(176, 40)
        lblKbn.TabIndex = 863
        lblKbn.Text = "区分"
        JalnorexLine46.Dock = System.Windows.Forms.DockStyle.Right
        JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        JalnorexLine46.LineWidth = 2
        JalnorexLine46.Location = New System.Drawing.Point(822, 0)
        JalnorexLine46.Name = "JalnorexLine46"
        JalnorexLine46.Size = New System.Drawing.Size(2, 41)
        JalnorexLine46.TabIndex = 862
        JalnorexLine46.TabStop = False
        JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Left
        JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        JalnorexLine44.LineWidth = 2
        JalnorexLine44.Location = New System.Drawing.Point(0, 0)
        JalnorexLine44.Name = "JalnorexLine44"
        JalnorexLine44.Size = New System.Drawing.Size(2, 41)
        JalnorexLine44.TabIndex = 861
        JalnorexLine44.TabStop = False
        JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        JalnorexLine42.Location = New System.Drawing.Point(1, 40)
        JalnorexLine42.Name = "JalnorexLine42"
        JalnorexLine42.Size = New System.Drawing.Size(735, 1)
        JalnorexLine42.TabIndex = 534
        JalnorexLine42.TabStop = False
        JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.ReverseR
        JalnorexLine43.Location = New System.Drawing.Point(40, -150)
        JalnorexLine43.Name = "JalnorexLine43"
        JalnorexLine43.Size = New System.Drawing.Size(41, 118)
        JalnorexLine43.TabIndex = 594
        JalnorexLine43.TabStop = False
        uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        uclFixGuide.Location = New System.Drawing.Point(0, 516)
        uclFixGuide.Name = "uclFixGuide"
        uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        uclFixGuide.Size = New System.Drawing.Size(850, 75)
        uclFixGuide.TabIndex = 859
        uclFixGuide.TabStop = False
        Appearance10.TextVAlignAsString = "Middle"
        lblTitle2.Appearance = Appearance10
        lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTitle2.Location = New System.Drawing.Point(8, 32)
        lblTitle2.Name = "lblTitle2"
        lblTitle2.Size = New System.Drawing.Size(606, 16)
        lblTitle2.TabIndex = 861
        lblTitle2.Text = "付表４－１　税率別消費税額計算表 兼 地方消費税の課税標準となる消費税額計算表"
        Appearance11.TextVAlignAsString = "Middle"
        lblTitle1.Appearance = Appearance11
        lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTitle1.Location = New System.Drawing.Point(8, 12)
        lblTitle1.Name = "lblTitle1"
        lblTitle1.Size = New System.Drawing.Size(150, 16)
        lblTitle1.TabIndex = 860
        lblTitle1.Text = "第４－(３)号様式"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.pnlTableHeader)
        Me.Controls.Add(Me.pnlTableBody)
        Me.Name = "frmShz10PerFuhyo41"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.pnlTableBody, 0)
        Me.Controls.SetChildIndex(Me.pnlTableHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTableBody.ResumeLayout(False)
        CType(Me.txtFhyo4_1Kingaku6X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku5X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku4X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1_1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1_1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1_1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1_1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku3X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku16F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku15F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku15E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku14F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku13F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku12F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku11F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku9E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku8F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku8X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku7X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku6F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_1Kingaku1F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTableHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
