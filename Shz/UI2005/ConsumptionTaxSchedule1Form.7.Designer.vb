Partial Public Class frmShzV272Fuhyo1
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナによって生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        ' メモ: この手順は、Windows フォーム デザイナで必要です。

        '
        'lblKeikaSochiKazeiKikan3
        '
        lblKeikaSochiKazeiKikan3.Location = New System.Drawing.Point(643, 30)
        lblKeikaSochiKazeiKikan3.Name = "lblKeikaSochiKazeiKikan3"
        lblKeikaSochiKazeiKikan3.Size = New System.Drawing.Size(177, 16)
        lblKeikaSochiKazeiKikan3.TabIndex = 864
        lblKeikaSochiKazeiKikan3.Text = "譲渡等を含む課税期間用"
        '
        'pnlHeader
        '
        pnlHeader.AutoScroll = True
        pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        pnlHeader.Controls.Add(Me.lblTotalD2)
        pnlHeader.Controls.Add(Me.lblTotalD1)
        pnlHeader.Controls.Add(Me.lblZeiritsuC2)
        pnlHeader.Controls.Add(Me.lblZeiritsuC1)
        pnlHeader.Controls.Add(Me.lblZeiritsuB2)
        pnlHeader.Controls.Add(Me.lblZeiritsuB1)
        pnlHeader.Controls.Add(Me.lblZeiritsuA2)
        pnlHeader.Controls.Add(Me.lblZeiritsuA1)
        pnlHeader.Controls.Add(Me.lblKbn)
        pnlHeader.Controls.Add(JalnorexLine44)
        pnlHeader.Controls.Add(JalnorexLine43)
        pnlHeader.Controls.Add(JalnorexLine42)
        pnlHeader.Controls.Add(JalnorexLine2)
        pnlHeader.Controls.Add(JalnorexLine45)
        pnlHeader.Controls.Add(JalnorexLine46)
        pnlHeader.Controls.Add(JalnorexLine47)
        pnlHeader.Controls.Add(JalnorexLine48)
        pnlHeader.Location = New System.Drawing.Point(4, 58)
        pnlHeader.Name = "pnlHeader"
        pnlHeader.Size = New System.Drawing.Size(825, 43)
        pnlHeader.TabIndex = 865
        '
        'JalnorexLine44
        '
        JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Bottom
        JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine44.Location = New System.Drawing.Point(2, 42)
        JalnorexLine44.Name = "JalnorexLine44"
        JalnorexLine44.Size = New System.Drawing.Size(821, 1)
        JalnorexLine44.TabIndex = 53
        JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        JalnorexLine43.Dock = System.Windows.Forms.DockStyle.Right
        JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine43.LineWidth = 2
        JalnorexLine43.Location = New System.Drawing.Point(823, 2)
        JalnorexLine43.Name = "JalnorexLine43"
        JalnorexLine43.Size = New System.Drawing.Size(2, 41)
        JalnorexLine43.TabIndex = 4
        JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine42.LineWidth = 2
        JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        JalnorexLine42.Name = "JalnorexLine42"
        JalnorexLine42.Size = New System.Drawing.Size(2, 41)
        JalnorexLine42.TabIndex = 2
        JalnorexLine42.TabStop = False
        '
        'JalnorexLine45
        '
        JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine45.Location = New System.Drawing.Point(178, 0)
        JalnorexLine45.Name = "JalnorexLine45"
        JalnorexLine45.Size = New System.Drawing.Size(1, 42)
        JalnorexLine45.TabIndex = 76
        JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine46.Location = New System.Drawing.Point(339, 0)
        JalnorexLine46.Name = "JalnorexLine46"
        JalnorexLine46.Size = New System.Drawing.Size(1, 42)
        JalnorexLine46.TabIndex = 77
        JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine47.Location = New System.Drawing.Point(500, 0)
        JalnorexLine47.Name = "JalnorexLine47"
        JalnorexLine47.Size = New System.Drawing.Size(1, 42)
        JalnorexLine47.TabIndex = 78
        JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        JalnorexLine48.Name = "JalnorexLine48"
        JalnorexLine48.Size = New System.Drawing.Size(1, 42)
        JalnorexLine48.TabIndex = 869
        JalnorexLine48.TabStop = False
        '
        'frmShzV272Fuhyo1
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan3)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan2)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272Fuhyo1"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan1, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan2, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan3, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFhyo1Kingaku5_2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1_2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1_1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1_2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5_2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5_1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5_1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5_1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5_1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1_1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1_1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1_1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
