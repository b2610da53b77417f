Imports Common.UI
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree

Partial Class frmShz10PerFuhyo11
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku1.Appearance = Appearance1
        Me.lblFhyo1_1Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1.JustifyFull = True
        Me.lblFhyo1_1Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku1.Location = New System.Drawing.Point(2, 1)
        Me.lblFhyo1_1Kingaku1.Name = "lblFhyo1_1Kingaku1"
        Me.lblFhyo1_1Kingaku1.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo1_1Kingaku1.TabIndex = 66
        Me.lblFhyo1_1Kingaku1.Text = "課税標準額"
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku1No.Appearance = Appearance2
        Me.lblFhyo1_1Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1No.Location = New System.Drawing.Point(158, 1)
        Me.lblFhyo1_1Kingaku1No.Name = "lblFhyo1_1Kingaku1No"
        Me.lblFhyo1_1Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku1No.TabIndex = 64
        Me.lblFhyo1_1Kingaku1No.Text = "①"
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(823, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 818)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 818)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 820)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTotalFYen.Appearance = Appearance3
        Me.lblTotalFYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalFYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalFYen.Location = New System.Drawing.Point(803, 2)
        Me.lblTotalFYen.Name = "lblTotalFYen"
        Me.lblTotalFYen.Size = New System.Drawing.Size(16, 15)
        Me.lblTotalFYen.TabIndex = 865
        Me.lblTotalFYen.Text = "円"
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblZeiritsuDYen.Appearance = Appearance4
        Me.lblZeiritsuDYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuDYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuDYen.Location = New System.Drawing.Point(480, 2)
        Me.lblZeiritsuDYen.Name = "lblZeiritsuDYen"
        Me.lblZeiritsuDYen.Size = New System.Drawing.Size(16, 15)
        Me.lblZeiritsuDYen.TabIndex = 867
        Me.lblZeiritsuDYen.Text = "円"
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OutSide
        Me.JalnorexLine59.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(823, 819)
        Me.JalnorexLine59.TabIndex = 924
        Me.JalnorexLine59.TabStop = False
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTotalF2.Appearance = Appearance5
        Me.lblTotalF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalF2.Location = New System.Drawing.Point(662, 22)
        Me.lblTotalF2.Name = "lblTotalF2"
        Me.lblTotalF2.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalF2.TabIndex = 62
        Me.lblTotalF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblTotalF1.Appearance = Appearance6
        Me.lblTotalF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalF1.Location = New System.Drawing.Point(662, 2)
        Me.lblTotalF1.Name = "lblTotalF1"
        Me.lblTotalF1.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalF1.TabIndex = 61
        Me.lblTotalF1.Text = "合計 Ｆ"
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblZeiritsuE2.Appearance = Appearance7
        Me.lblZeiritsuE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuE2.Location = New System.Drawing.Point(501, 22)
        Me.lblZeiritsuE2.Name = "lblZeiritsuE2"
        Me.lblZeiritsuE2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuE2.TabIndex = 60
        Me.lblZeiritsuE2.Text = "Ｅ"
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuE1.Appearance = Appearance8
        Me.lblZeiritsuE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuE1.Location = New System.Drawing.Point(501, 2)
        Me.lblZeiritsuE1.Name = "lblZeiritsuE1"
        Me.lblZeiritsuE1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuE1.TabIndex = 59
        Me.lblZeiritsuE1.Text = "税率7.8％適用分"
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZeiritsuD2.Appearance = Appearance9
        Me.lblZeiritsuD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuD2.Location = New System.Drawing.Point(340, 22)
        Me.lblZeiritsuD2.Name = "lblZeiritsuD2"
        Me.lblZeiritsuD2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuD2.TabIndex = 58
        Me.lblZeiritsuD2.Text = "Ｄ"
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuD1.Appearance = Appearance10
        Me.lblZeiritsuD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuD1.Location = New System.Drawing.Point(340, 2)
        Me.lblZeiritsuD1.Name = "lblZeiritsuD1"
        Me.lblZeiritsuD1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuD1.TabIndex = 57
        Me.lblZeiritsuD1.Text = "税率6.24％適用分"
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZeiritsuX2.Appearance = Appearance11
        Me.lblZeiritsuX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuX2.Location = New System.Drawing.Point(179, 22)
        Me.lblZeiritsuX2.Name = "lblZeiritsuX2"
        Me.lblZeiritsuX2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuX2.TabIndex = 56
        Me.lblZeiritsuX2.Text = "Ｘ"
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuX1.Appearance = Appearance12
        Me.lblZeiritsuX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuX1.Location = New System.Drawing.Point(179, 2)
        Me.lblZeiritsuX1.Name = "lblZeiritsuX1"
        Me.lblZeiritsuX1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuX1.TabIndex = 5
        Me.lblZeiritsuX1.Text = "旧税率分小計"
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance13
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 20
        Me.lblKbn.JustifyPaddingRight = 20
        Me.lblKbn.Location = New System.Drawing.Point(2, 2)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(176, 40)
        Me.lblKbn.TabIndex = 4
        Me.lblKbn.Text = "区分"
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        Me.pnlHeader.AutoScroll = True
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblTotalF2)
        Me.pnlHeader.Controls.Add(Me.lblTotalF1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuE2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuE1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuD2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuD1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuX2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuX1)
        Me.pnlHeader.Controls.Add(Me.lblKbn)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine48)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 58)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(825, 43)
        Me.pnlHeader.TabIndex = 865
        Me.JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(2, 42)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine44.TabIndex = 53
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine43.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.LineWidth = 2
        Me.JalnorexLine43.Location = New System.Drawing.Point(823, 2)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine43.TabIndex = 4
        Me.JalnorexLine43.TabStop = False
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine42.TabIndex = 2
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine45.TabIndex = 76
        Me.JalnorexLine45.TabStop = False
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine46.TabIndex = 77
        Me.JalnorexLine46.TabStop = False
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine47.TabIndex = 78
        Me.JalnorexLine47.TabStop = False
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine48.TabIndex = 869
        Me.JalnorexLine48.TabStop = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerFuhyo11"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFhyo1_1Kingaku1_2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1_1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1_1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku6X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5_1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku4X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku3X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1_1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5_2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1_2X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5_2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1_2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku7X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku6F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku6E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku16F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku15F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku15E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku14F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku13F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku12F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku11F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku9E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku8F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku8X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5_2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5_1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5_1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5_1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1_1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1_1Kingaku1F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
