Partial Class frmShzVR060KazeiFudosan
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使って変更できます。  
    'コード エディターを使って変更しないでください。

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazeiName3)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei4No)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei3No)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei2No)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei4)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei1)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei4F)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei2x2)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei2F)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei2x1)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei3F)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine90)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine91)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine92)
        Me.pnlInput1.Controls.Add(Me.lblYenE)
        Me.pnlInput1.Controls.Add(Me.lblYenD)
        Me.pnlInput1.Controls.Add(Me.lblYenC)
        Me.pnlInput1.Controls.Add(Me.lblYenB)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine93)
        Me.pnlInput1.Controls.Add(Me.lblYenA)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine94)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine95)
        Me.pnlInput1.Controls.Add(Me.lblShunyuKingaku)
        Me.pnlInput1.Controls.Add(Me.lblFudosanKazei1No)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine99)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine101)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine102)
        Me.pnlInput1.Controls.Add(Me.lblInput1Gx1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine129)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine126)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei2A)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei3A)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei3B)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei3C)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei3D)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei4A)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei4B)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei4C)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei4D)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei2C)
        Me.pnlInput1.Controls.Add(Me.txtFudosanKazei2B)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(1178, 237)
        Me.pnlInput1.TabIndex = 1
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine55.Location = New System.Drawing.Point(745, 10)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 226)
        Me.JalnorexLine55.TabIndex = 13
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine56.Location = New System.Drawing.Point(602, 10)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 226)
        Me.JalnorexLine56.TabIndex = 10
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X1
        Me.JalnorexLine65.Location = New System.Drawing.Point(602, 87)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(144, 66)
        Me.JalnorexLine65.TabIndex = 2027
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine52.LineWidth = 2
        Me.JalnorexLine52.Location = New System.Drawing.Point(1032, 194)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine52.TabIndex = 2026
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(889, 194)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine51.TabIndex = 2025
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(744, 194)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine41.TabIndex = 2024
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(601, 194)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine34.TabIndex = 2023
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(459, 194)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine19.TabIndex = 2022
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(889, 234)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(144, 2)
        Me.JalnorexLine37.TabIndex = 2021
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(890, 195)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(144, 2)
        Me.JalnorexLine36.TabIndex = 2020
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(460, 195)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(286, 2)
        Me.JalnorexLine33.TabIndex = 2019
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(460, 234)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(286, 2)
        Me.JalnorexLine32.TabIndex = 2018
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine49.Location = New System.Drawing.Point(889, 10)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 226)
        Me.JalnorexLine49.TabIndex = 1284
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine45.Location = New System.Drawing.Point(1033, 10)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 226)
        Me.JalnorexLine45.TabIndex = 1306
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine97.LineWidth = 2
        Me.JalnorexLine97.Location = New System.Drawing.Point(1176, 0)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(2, 237)
        Me.JalnorexLine97.TabIndex = 70
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X1
        Me.JalnorexLine50.Location = New System.Drawing.Point(1033, 87)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(145, 148)
        Me.JalnorexLine50.TabIndex = 1359
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X1
        Me.JalnorexLine47.Location = New System.Drawing.Point(745, 87)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(145, 148)
        Me.JalnorexLine47.TabIndex = 1358
        Me.JalnorexLine47.TabStop = False
        '
        'lblYenG
        '
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblYenG.Appearance = appearance23
        Me.lblYenG.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenG.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenG.Location = New System.Drawing.Point(1159, 74)
        Me.lblYenG.Name = "lblYenG"
        Me.lblYenG.Size = New System.Drawing.Size(16, 15)
        Me.lblYenG.TabIndex = 1357
        Me.lblYenG.Text = "円"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine54.Location = New System.Drawing.Point(316, 1)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine54.TabIndex = 4
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine57.Location = New System.Drawing.Point(459, 1)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine57.TabIndex = 8
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine46.Location = New System.Drawing.Point(602, 9)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine46.TabIndex = 1255
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1176, 2)
        Me.JalnorexLine48.TabIndex = 1305
        Me.JalnorexLine48.TabStop = False
        '
        'lblInput1Kamoku
        '
        appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblInput1Kamoku.Appearance = appearance24
        Me.lblInput1Kamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Kamoku.JustifyFull = True
        Me.lblInput1Kamoku.JustifyPaddingLeft = 30
        Me.lblInput1Kamoku.JustifyPaddingRight = 30
        Me.lblInput1Kamoku.Location = New System.Drawing.Point(2, 3)
        Me.lblInput1Kamoku.Name = "lblInput1Kamoku"
        Me.lblInput1Kamoku.Size = New System.Drawing.Size(171, 65)
        Me.lblInput1Kamoku.TabIndex = 902
        Me.lblInput1Kamoku.Text = "科目"
        '
        'lblInput1Ax2
        '
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Bottom"
        Me.lblInput1Ax2.Appearance = appearance25
        Me.lblInput1Ax2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Ax2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ax2.Location = New System.Drawing.Point(174, 54)
        Me.lblInput1Ax2.Name = "lblInput1Ax2"
        Me.lblInput1Ax2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Ax2.TabIndex = 1286
        Me.lblInput1Ax2.Text = "Ａ"
        '
        'lblInput1Ax1
        '
        appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance26.TextHAlignAsString = "Center"
        appearance26.TextVAlignAsString = "Middle"
        Me.lblInput1Ax1.Appearance = appearance26
        Me.lblInput1Ax1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ax1.JustifyFull = True
        Me.lblInput1Ax1.JustifyPaddingLeft = 20
        Me.lblInput1Ax1.JustifyPaddingRight = 20
        Me.lblInput1Ax1.Location = New System.Drawing.Point(174, 18)
        Me.lblInput1Ax1.Name = "lblInput1Ax1"
        Me.lblInput1Ax1.Size = New System.Drawing.Size(142, 19)
        Me.lblInput1Ax1.TabIndex = 1285
        Me.lblInput1Ax1.Text = "決算額"
        '
        'lblInput1Cx2
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblInput1Cx2.Appearance = appearance27
        Me.lblInput1Cx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Cx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx2.Location = New System.Drawing.Point(460, 34)
        Me.lblInput1Cx2.Name = "lblInput1Cx2"
        Me.lblInput1Cx2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Cx2.TabIndex = 1302
        Me.lblInput1Cx2.Text = "（Ａ－Ｂ）"
        '
        'lblInput1Cx3
        '
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblInput1Cx3.Appearance = appearance28
        Me.lblInput1Cx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Cx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx3.Location = New System.Drawing.Point(460, 54)
        Me.lblInput1Cx3.Name = "lblInput1Cx3"
        Me.lblInput1Cx3.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Cx3.TabIndex = 1301
        Me.lblInput1Cx3.Text = "Ｃ"
        '
        'lblInput1Bx1
        '
        appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance29.TextHAlignAsString = "Left"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblInput1Bx1.Appearance = appearance29
        Me.lblInput1Bx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx1.Location = New System.Drawing.Point(315, 15)
        Me.lblInput1Bx1.Name = "lblInput1Bx1"
        Me.lblInput1Bx1.Size = New System.Drawing.Size(147, 19)
        Me.lblInput1Bx1.TabIndex = 1288
        Me.lblInput1Bx1.Text = "Ａのうち課税取引に"
        '
        'lblInput1Bx2
        '
        appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance30.TextHAlignAsString = "Left"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblInput1Bx2.Appearance = appearance30
        Me.lblInput1Bx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx2.Location = New System.Drawing.Point(316, 33)
        Me.lblInput1Bx2.Name = "lblInput1Bx2"
        Me.lblInput1Bx2.Size = New System.Drawing.Size(108, 23)
        Me.lblInput1Bx2.TabIndex = 1289
        Me.lblInput1Bx2.Text = "ならないもの"
        '
        'lblInput1Fx2
        '
        appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.lblInput1Fx2.Appearance = appearance31
        Me.lblInput1Fx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx2.JustifyFull = True
        Me.lblInput1Fx2.JustifyPaddingLeft = 20
        Me.lblInput1Fx2.JustifyPaddingRight = 17
        Me.lblInput1Fx2.Location = New System.Drawing.Point(890, 33)
        Me.lblInput1Fx2.Name = "lblInput1Fx2"
        Me.lblInput1Fx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Fx2.TabIndex = 1299
        Me.lblInput1Fx2.Text = "7.8％適用分"
        '
        'lblInput1Fx3
        '
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblInput1Fx3.Appearance = appearance32
        Me.lblInput1Fx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Fx3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx3.Location = New System.Drawing.Point(890, 54)
        Me.lblInput1Fx3.Name = "lblInput1Fx3"
        Me.lblInput1Fx3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Fx3.TabIndex = 1300
        Me.lblInput1Fx3.Text = "Ｆ"
        '
        'lblInput1Fx1
        '
        appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Bottom"
        Me.lblInput1Fx1.Appearance = appearance33
        Me.lblInput1Fx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx1.JustifyFull = True
        Me.lblInput1Fx1.JustifyPaddingLeft = 17
        Me.lblInput1Fx1.JustifyPaddingRight = 17
        Me.lblInput1Fx1.Location = New System.Drawing.Point(890, 12)
        Me.lblInput1Fx1.Name = "lblInput1Fx1"
        Me.lblInput1Fx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Fx1.TabIndex = 1298
        Me.lblInput1Fx1.Text = "うち標準税率"
        '
        'lblInput1Dx2
        '
        appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblInput1Dx2.Appearance = appearance34
        Me.lblInput1Dx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx2.JustifyFull = True
        Me.lblInput1Dx2.JustifyPaddingLeft = 20
        Me.lblInput1Dx2.JustifyPaddingRight = 17
        Me.lblInput1Dx2.Location = New System.Drawing.Point(605, 33)
        Me.lblInput1Dx2.Name = "lblInput1Dx2"
        Me.lblInput1Dx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Dx2.TabIndex = 1294
        Me.lblInput1Dx2.Text = "6.24%適用分"
        '
        'lblInput1Ex1
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblInput1Ex1.Appearance = appearance35
        Me.lblInput1Ex1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Ex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ex1.Location = New System.Drawing.Point(748, 54)
        Me.lblInput1Ex1.Name = "lblInput1Ex1"
        Me.lblInput1Ex1.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Ex1.TabIndex = 1297
        Me.lblInput1Ex1.Text = "Ｅ"
        '
        'lblInput1Dx1
        '
        appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Bottom"
        Me.lblInput1Dx1.Appearance = appearance36
        Me.lblInput1Dx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx1.JustifyFull = True
        Me.lblInput1Dx1.JustifyPaddingLeft = 17
        Me.lblInput1Dx1.JustifyPaddingRight = 17
        Me.lblInput1Dx1.Location = New System.Drawing.Point(605, 12)
        Me.lblInput1Dx1.Name = "lblInput1Dx1"
        Me.lblInput1Dx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Dx1.TabIndex = 1293
        Me.lblInput1Dx1.Text = "うち軽減税率"
        '
        'lblInput1Dx3
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblInput1Dx3.Appearance = appearance37
        Me.lblInput1Dx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Dx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx3.Location = New System.Drawing.Point(605, 54)
        Me.lblInput1Dx3.Name = "lblInput1Dx3"
        Me.lblInput1Dx3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Dx3.TabIndex = 1292
        Me.lblInput1Dx3.Text = "Ｄ"
        '
        'lblInput1Cx1
        '
        appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblInput1Cx1.Appearance = appearance38
        Me.lblInput1Cx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx1.Location = New System.Drawing.Point(460, 13)
        Me.lblInput1Cx1.Name = "lblInput1Cx1"
        Me.lblInput1Cx1.Size = New System.Drawing.Size(142, 26)
        Me.lblInput1Cx1.TabIndex = 1291
        Me.lblInput1Cx1.Text = "課税取引金額"
        '
        'lblInput1Bx3
        '
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Bottom"
        Me.lblInput1Bx3.Appearance = appearance39
        Me.lblInput1Bx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Bx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx3.Location = New System.Drawing.Point(317, 54)
        Me.lblInput1Bx3.Name = "lblInput1Bx3"
        Me.lblInput1Bx3.Size = New System.Drawing.Size(141, 16)
        Me.lblInput1Bx3.TabIndex = 1287
        Me.lblInput1Bx3.Text = "Ｂ"
        '
        'lblYenF
        '
        appearance40.TextHAlignAsString = "Center"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblYenF.Appearance = appearance40
        Me.lblYenF.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenF.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenF.Location = New System.Drawing.Point(1016, 74)
        Me.lblYenF.Name = "lblYenF"
        Me.lblYenF.Size = New System.Drawing.Size(16, 15)
        Me.lblYenF.TabIndex = 1278
        Me.lblYenF.Text = "円"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y
        Me.JalnorexLine58.Location = New System.Drawing.Point(173, 1)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine58.TabIndex = 2
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine69.LineWidth = 2
        Me.JalnorexLine69.Location = New System.Drawing.Point(1, 235)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1177, 2)
        Me.JalnorexLine69.TabIndex = 1200
        Me.JalnorexLine69.TabStop = False
        '
        'txtFudosanKazeiName3
        '
        Me.txtFudosanKazeiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazeiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazeiName3.HighlightText = True
        Me.txtFudosanKazeiName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFudosanKazeiName3.Location = New System.Drawing.Point(30, 162)
        Me.txtFudosanKazeiName3.MaxLength = 16
        Me.txtFudosanKazeiName3.Name = "txtFudosanKazeiName3"
        Me.txtFudosanKazeiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazeiName3.Size = New System.Drawing.Size(119, 24)
        Me.txtFudosanKazeiName3.TabIndex = 8
        Me.txtFudosanKazeiName3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazeiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblFudosanKazei4No
        '
        appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei4No.Appearance = appearance41
        Me.lblFudosanKazei4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei4No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei4No.Location = New System.Drawing.Point(153, 198)
        Me.lblFudosanKazei4No.Name = "lblFudosanKazei4No"
        Me.lblFudosanKazei4No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei4No.TabIndex = 941
        Me.lblFudosanKazei4No.Text = "④"
        '
        'lblFudosanKazei3No
        '
        appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei3No.Appearance = appearance42
        Me.lblFudosanKazei3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei3No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei3No.Location = New System.Drawing.Point(153, 156)
        Me.lblFudosanKazei3No.Name = "lblFudosanKazei3No"
        Me.lblFudosanKazei3No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei3No.TabIndex = 940
        Me.lblFudosanKazei3No.Text = "③"
        '
        'lblFudosanKazei2No
        '
        appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2No.Appearance = appearance43
        Me.lblFudosanKazei2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei2No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2No.Location = New System.Drawing.Point(153, 116)
        Me.lblFudosanKazei2No.Name = "lblFudosanKazei2No"
        Me.lblFudosanKazei2No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei2No.TabIndex = 939
        Me.lblFudosanKazei2No.Text = "②"
        '
        'lblFudosanKazei4
        '
        appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance44.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei4.Appearance = appearance44
        Me.lblFudosanKazei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei4.JustifyFull = True
        Me.lblFudosanKazei4.Location = New System.Drawing.Point(28, 196)
        Me.lblFudosanKazei4.Name = "lblFudosanKazei4"
        Me.lblFudosanKazei4.Size = New System.Drawing.Size(123, 40)
        Me.lblFudosanKazei4.TabIndex = 936
        Me.lblFudosanKazei4.Text = "　計　"
        '
        'lblFudosanKazei1
        '
        appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance45.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei1.Appearance = appearance45
        Me.lblFudosanKazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei1.JustifyFull = True
        Me.lblFudosanKazei1.JustifyPaddingLeft = 2
        Me.lblFudosanKazei1.JustifyPaddingRight = 2
        Me.lblFudosanKazei1.Location = New System.Drawing.Point(28, 74)
        Me.lblFudosanKazei1.Name = "lblFudosanKazei1"
        Me.lblFudosanKazei1.Size = New System.Drawing.Size(123, 38)
        Me.lblFudosanKazei1.TabIndex = 900
        Me.lblFudosanKazei1.Text = "賃貸料"
        '
        'lblFudosanKazei2x2
        '
        appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance46.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2x2.Appearance = appearance46
        Me.lblFudosanKazei2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2x2.JustifyFull = True
        Me.lblFudosanKazei2x2.JustifyPaddingLeft = 2
        Me.lblFudosanKazei2x2.JustifyPaddingRight = 2
        Me.lblFudosanKazei2x2.Location = New System.Drawing.Point(28, 135)
        Me.lblFudosanKazei2x2.Name = "lblFudosanKazei2x2"
        Me.lblFudosanKazei2x2.Size = New System.Drawing.Size(123, 18)
        Me.lblFudosanKazei2x2.TabIndex = 900
        Me.lblFudosanKazei2x2.Text = "更新料"
        '
        'lblFudosanKazei2x1
        '
        appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance47.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2x1.Appearance = appearance47
        Me.lblFudosanKazei2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2x1.JustifyFull = True
        Me.lblFudosanKazei2x1.JustifyPaddingLeft = 2
        Me.lblFudosanKazei2x1.JustifyPaddingRight = 2
        Me.lblFudosanKazei2x1.Location = New System.Drawing.Point(28, 117)
        Me.lblFudosanKazei2x1.Name = "lblFudosanKazei2x1"
        Me.lblFudosanKazei2x1.Size = New System.Drawing.Size(123, 18)
        Me.lblFudosanKazei2x1.TabIndex = 900
        Me.lblFudosanKazei2x1.Text = "礼金・権利金"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine90.Location = New System.Drawing.Point(27, 235)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine90.TabIndex = 932
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X2
        Me.JalnorexLine91.Location = New System.Drawing.Point(27, 194)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(1150, 1)
        Me.JalnorexLine91.TabIndex = 931
        Me.JalnorexLine91.TabStop = False

    End Sub

End Class
