Partial Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblInput3Sub3x3x3KbnE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnE2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x3x3KbnE2.Name = "lblInput3Sub3x3x3KbnE2"
        Me.lblInput3Sub3x3x3KbnE2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnE2.TabIndex = 6
        Me.lblInput3Sub3x3x3KbnE2.Text = "Ｅ"
        appearance73.TextHAlignAsString = "Center"
        appearance73.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnE1.Appearance = appearance73
        Me.lblInput3Sub3x3x3KbnE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnE1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x3x3KbnE1.Name = "lblInput3Sub3x3x3KbnE1"
        Me.lblInput3Sub3x3x3KbnE1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnE1.TabIndex = 5
        Me.lblInput3Sub3x3x3KbnE1.Text = "税率7.8％適用分"
        appearance74.TextHAlignAsString = "Center"
        appearance74.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnD2.Appearance = appearance74
        Me.lblInput3Sub3x3x3KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnD2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x3x3KbnD2.Name = "lblInput3Sub3x3x3KbnD2"
        Me.lblInput3Sub3x3x3KbnD2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnD2.TabIndex = 4
        Me.lblInput3Sub3x3x3KbnD2.Text = "Ｄ"
        appearance75.TextHAlignAsString = "Center"
        appearance75.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnD1.Appearance = appearance75
        Me.lblInput3Sub3x3x3KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnD1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x3x3KbnD1.Name = "lblInput3Sub3x3x3KbnD1"
        Me.lblInput3Sub3x3x3KbnD1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnD1.TabIndex = 3
        Me.lblInput3Sub3x3x3KbnD1.Text = "税率6.24％適用分"
        appearance76.TextHAlignAsString = "Center"
        appearance76.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnX2.Appearance = appearance76
        Me.lblInput3Sub3x3x3KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnX2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x3x3KbnX2.Name = "lblInput3Sub3x3x3KbnX2"
        Me.lblInput3Sub3x3x3KbnX2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnX2.TabIndex = 2
        Me.lblInput3Sub3x3x3KbnX2.Text = "Ｘ"
        Me.JalnorexLine98.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine98.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine98.TabIndex = 55
        Me.JalnorexLine98.TabStop = False
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine99.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine99.TabIndex = 54
        Me.JalnorexLine99.TabStop = False
        appearance77.TextHAlignAsString = "Center"
        appearance77.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnX1.Appearance = appearance77
        Me.lblInput3Sub3x3x3KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnX1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x3x3KbnX1.Name = "lblInput3Sub3x3x3KbnX1"
        Me.lblInput3Sub3x3x3KbnX1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnX1.TabIndex = 1
        Me.lblInput3Sub3x3x3KbnX1.Text = "旧税率分小計"
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine100.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine100.TabIndex = 3
        Me.JalnorexLine100.TabStop = False
        appearance79.TextHAlignAsString = "Center"
        appearance79.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3Komoku.Appearance = appearance79
        Me.lblInput3Sub3x3x3Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3Komoku.JustifyFull = True
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingLeft = 40
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingRight = 40
        Me.lblInput3Sub3x3x3Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x3Komoku.Name = "lblInput3Sub3x3x3Komoku"
        Me.lblInput3Sub3x3x3Komoku.Size = New System.Drawing.Size(354, 40)
        Me.lblInput3Sub3x3x3Komoku.TabIndex = 0
        Me.lblInput3Sub3x3x3Komoku.Text = "項目"
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine101.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine101.TabIndex = 51
        Me.JalnorexLine101.TabStop = False
        Me.JalnorexLine102.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine102.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine102.TabIndex = 52
        Me.JalnorexLine102.TabStop = False
        Me.JalnorexLine103.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine103.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine103.LineWidth = 2
        Me.JalnorexLine103.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(2, 81)
        Me.JalnorexLine103.TabIndex = 3
        Me.JalnorexLine103.TabStop = False
        Me.JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine104.LineWidth = 2
        Me.JalnorexLine104.Location = New System.Drawing.Point(2, 83)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine104.TabIndex = 2
        Me.JalnorexLine104.TabStop = False
        Me.JalnorexLine105.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine105.LineWidth = 2
        Me.JalnorexLine105.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine105.TabIndex = 1
        Me.JalnorexLine105.TabStop = False
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine106.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(2, 85)
        Me.JalnorexLine106.TabIndex = 0
        Me.JalnorexLine106.TabStop = False
        Me.lblFhyo5_1Kingaku37x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku37x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_1Kingaku37x3.Location = New System.Drawing.Point(260, 46)
        Me.lblFhyo5_1Kingaku37x3.Name = "lblFhyo5_1Kingaku37x3"
        Me.lblFhyo5_1Kingaku37x3.Size = New System.Drawing.Size(24, 24)
        Me.lblFhyo5_1Kingaku37x3.TabIndex = 803
        Me.lblFhyo5_1Kingaku37x3.Text = ")"
        appearance80.TextHAlignAsString = "Center"
        appearance80.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku37No.Appearance = appearance80
        Me.lblFhyo5_1Kingaku37No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku37No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku37No.Location = New System.Drawing.Point(338, 43)
        Me.lblFhyo5_1Kingaku37No.Name = "lblFhyo5_1Kingaku37No"
        Me.lblFhyo5_1Kingaku37No.Size = New System.Drawing.Size(18, 40)
        Me.lblFhyo5_1Kingaku37No.TabIndex = 11
        Me.lblFhyo5_1Kingaku37No.Text = "37"
        Me.pnlInput3Sub3x2x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku36X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku35X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku34X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku33X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku32X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku31X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku30X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku29X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku28X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku27X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku26X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku25X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku24X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku23X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku22X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine83)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine78)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku36F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku36E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku36D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku36NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku36No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku36x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku36x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku36x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku36x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku36x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku35F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku35E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku35D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku35NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku35No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku35x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku35x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku35x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku35x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku35x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku33F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku33E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku33D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku33NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku33No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku33x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku33x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku33x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku33x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku33x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku30F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku30E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku30D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku30NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku30No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku30x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku30x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku30x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku30x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku30x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku26F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku26E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku26D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku26NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku26No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku26x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku26x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku26x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku26x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku26x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine114)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine113)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine112)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine111)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine110)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku22NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnXUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnDUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnEUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnFUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku34NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku32NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku31NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku29NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku28NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku27NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku25NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku24NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku23NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku34E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku34D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku34No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku34x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku34x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku34x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku34x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku34x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku34F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku32E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku32D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku32No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku32x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku32x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku32x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku32x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku32x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine96)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku32F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku31E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku31D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku31No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku31x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku31x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku31x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku31x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku31x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine95)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku31F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku29E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku29D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku29No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku29x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku29x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku29x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku29x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku29x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine94)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku29F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku28E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku28D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku28No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku28x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku28x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku28x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku28x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku28x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine93)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku28F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku27E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku27D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku27No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku27x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku27x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku27x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku27x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku27x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine88)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku27F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku25E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku25D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku25No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku25x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku25x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku25x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku25x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku25x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine87)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku25F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku24E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku24D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku24No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku24x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku24x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku24x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku24x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku24x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine86)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku24F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine85)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku23E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku23D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku23F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku23No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku23x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku23x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku23x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku23x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku23x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine84)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku22E)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku22D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_1Kingaku22F)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku22No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine79)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine80)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine81)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine82)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku22x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnF2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnF1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnE2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnE1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnD2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnD1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnX2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnX1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2Keisanshiki)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine77)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine89)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine90)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine91)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine92)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku22x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku22x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku22x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_1Kingaku22x1)
        Me.pnlInput3Sub3x2x2.Location = New System.Drawing.Point(1, 1636)
        Me.pnlInput3Sub3x2x2.Name = "pnlInput3Sub3x2x2"
        Me.pnlInput3Sub3x2x2.Size = New System.Drawing.Size(929, 659)
        Me.pnlInput3Sub3x2x2.TabIndex = 8
        Me.txtFhyo5_1Kingaku36X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku36X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku36X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku36X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku36X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku36X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku36X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku36X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku36X.Location = New System.Drawing.Point(359, 624)
        Me.txtFhyo5_1Kingaku36X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku36X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku36X.Name = "txtFhyo5_1Kingaku36X"
        Me.txtFhyo5_1Kingaku36X.ReadOnly = True
        Me.txtFhyo5_1Kingaku36X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku36X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku36X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku36X.TabIndex = 155
        Me.txtFhyo5_1Kingaku36X.TabStop = False
        Me.txtFhyo5_1Kingaku36X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku36X.Value = Nothing
        Me.txtFhyo5_1Kingaku35X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku35X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku35X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku35X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku35X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku35X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35X.Location = New System.Drawing.Point(359, 583)
        Me.txtFhyo5_1Kingaku35X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku35X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku35X.Name = "txtFhyo5_1Kingaku35X"
        Me.txtFhyo5_1Kingaku35X.ReadOnly = True
        Me.txtFhyo5_1Kingaku35X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku35X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku35X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35X.TabIndex = 151
        Me.txtFhyo5_1Kingaku35X.TabStop = False
        Me.txtFhyo5_1Kingaku35X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku35X.Value = Nothing
        Me.txtFhyo5_1Kingaku34X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku34X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku34X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku34X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku34X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku34X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku34X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    End Sub

End Class
