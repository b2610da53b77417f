Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Class frmShzVR060KazeiNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlInput1.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine237)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine239)
        Me.pnlInput1.Controls.Add(Me.lblYenG)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine130)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine140)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine226)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine227)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine228)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine225)
        Me.pnlInput1.Controls.Add(Me.lblInput1Gx1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine122)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine123)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine124)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei1A)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine125)
        Me.pnlInput1.Controls.Add(Me.lblInput1Ax2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Ax1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Kamoku)
        Me.pnlInput1.Controls.Add(Me.lblInput1Cx2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Cx3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine127)
        Me.pnlInput1.Controls.Add(Me.lblInput1Bx1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Bx2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Fx2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Fx3)
        Me.pnlInput1.Controls.Add(Me.lblInput1Fx1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Dx2)
        Me.pnlInput1.Controls.Add(Me.lblInput1Ex1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Dx1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Dx3)
        Me.pnlInput1.Controls.Add(Me.lblInput1Cx1)
        Me.pnlInput1.Controls.Add(Me.lblInput1Bx3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine128)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei4F)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazeiMiseiF)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2JigyoF)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2KajiF)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei3F)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei1F)
        Me.pnlInput1.Controls.Add(Me.lblYenF)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine141)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei6A)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei4D)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei4C)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei4B)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazeiMiseiD)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazeiMiseiC)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine167)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine168)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2JigyoD)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2JigyoC)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2JigyoB)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2JigyoA)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2KajiD)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2KajiC)
        Me.pnlInput1.Controls.Add(Me.lblNosanButsuTanaoroshidaka2)
        Me.pnlInput1.Controls.Add(Me.lblNosanButsuTanaoroshidaka1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine169)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazeiMisei)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei2x2)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei2x3)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei2x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine170)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine171)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei1x1)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei2x4)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei3x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine172)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei4x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine173)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei6x1)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei7A)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei7x2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine220)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei5A)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei4A)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei3D)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei3C)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei3B)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei3A)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine229)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei1D)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei1C)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei1B)
        Me.pnlInput1.Controls.Add(Me.txtNogyoKazei2KajiA)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei6x2)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei5x2)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei4x2)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei3x2)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei5x1)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei7x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine230)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine231)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine232)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine233)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine234)
        Me.pnlInput1.Controls.Add(Me.lblYenE)
        Me.pnlInput1.Controls.Add(Me.lblYenD)
        Me.pnlInput1.Controls.Add(Me.lblYenC)
        Me.pnlInput1.Controls.Add(Me.lblYenB)
        Me.pnlInput1.Controls.Add(Me.lblYenA)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine235)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine236)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine238)
        Me.pnlInput1.Controls.Add(Me.lblshunyuKingaku)
        Me.pnlInput1.Controls.Add(Me.lblNogyoKazei1x2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine241)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine242)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine129)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine126)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(1177, 441)
        Me.pnlInput1.TabIndex = 1
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(1031, 275)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine39.TabIndex = 2019
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(888, 276)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine38.TabIndex = 2018
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(889, 314)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(144, 2)
        Me.JalnorexLine37.TabIndex = 2017
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(889, 276)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(144, 2)
        Me.JalnorexLine36.TabIndex = 2016
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(744, 275)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine35.TabIndex = 2015
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(603, 275)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine34.TabIndex = 2014
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(459, 275)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine31.TabIndex = 2012
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(460, 276)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(286, 2)
        Me.JalnorexLine33.TabIndex = 2013
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(460, 314)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(286, 2)
        Me.JalnorexLine32.TabIndex = 2011
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine237
        '
        Me.JalnorexLine237.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine237.Location = New System.Drawing.Point(459, 2)
        Me.JalnorexLine237.Name = "JalnorexLine237"
        Me.JalnorexLine237.Size = New System.Drawing.Size(1, 438)
        Me.JalnorexLine237.TabIndex = 902
        Me.JalnorexLine237.TabStop = False
        '
        'JalnorexLine239
        '
        Me.JalnorexLine239.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine239.Location = New System.Drawing.Point(316, 2)
        Me.JalnorexLine239.Name = "JalnorexLine239"
        Me.JalnorexLine239.Size = New System.Drawing.Size(1, 438)
        Me.JalnorexLine239.TabIndex = 76
        Me.JalnorexLine239.TabStop = False
        '
        'lblYenG
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblYenG.Appearance = Appearance20
        Me.lblYenG.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenG.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenG.Location = New System.Drawing.Point(1158, 73)
        Me.lblYenG.Name = "lblYenG"
        Me.lblYenG.Size = New System.Drawing.Size(16, 15)
        Me.lblYenG.TabIndex = 1355
        Me.lblYenG.Text = "円"
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine130.Location = New System.Drawing.Point(1033, 86)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(142, 353)
        Me.JalnorexLine130.TabIndex = 1354
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine140.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine140.Location = New System.Drawing.Point(889, 317)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(143, 122)
        Me.JalnorexLine140.TabIndex = 1293
        Me.JalnorexLine140.TabStop = False
        '
        'JalnorexLine226
        '
        Me.JalnorexLine226.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine226.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine226.Location = New System.Drawing.Point(604, 317)
        Me.JalnorexLine226.Name = "JalnorexLine226"
        Me.JalnorexLine226.Size = New System.Drawing.Size(141, 122)
        Me.JalnorexLine226.TabIndex = 962
        Me.JalnorexLine226.TabStop = False
        '
        'JalnorexLine227
        '
        Me.JalnorexLine227.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine227.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine227.Location = New System.Drawing.Point(460, 317)
        Me.JalnorexLine227.Name = "JalnorexLine227"
        Me.JalnorexLine227.Size = New System.Drawing.Size(143, 122)
        Me.JalnorexLine227.TabIndex = 961
        Me.JalnorexLine227.TabStop = False
        '
        'JalnorexLine228
        '
        Me.JalnorexLine228.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine228.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine228.Location = New System.Drawing.Point(317, 317)
        Me.JalnorexLine228.Name = "JalnorexLine228"
        Me.JalnorexLine228.Size = New System.Drawing.Size(142, 122)
        Me.JalnorexLine228.TabIndex = 960
        Me.JalnorexLine228.TabStop = False
        '
        'JalnorexLine225
        '
        Me.JalnorexLine225.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine225.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine225.Location = New System.Drawing.Point(746, 86)
        Me.JalnorexLine225.Name = "JalnorexLine225"
        Me.JalnorexLine225.Size = New System.Drawing.Size(142, 353)
        Me.JalnorexLine225.TabIndex = 963
        Me.JalnorexLine225.TabStop = False
        '
        'lblInput1Gx1
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblInput1Gx1.Appearance = Appearance21
        Me.lblInput1Gx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Gx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Gx1.Location = New System.Drawing.Point(1033, 54)
        Me.lblInput1Gx1.Name = "lblInput1Gx1"
        Me.lblInput1Gx1.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Gx1.TabIndex = 1353
        Me.lblInput1Gx1.Text = "Ｇ"
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine122.Location = New System.Drawing.Point(1032, 10)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(1, 430)
        Me.JalnorexLine122.TabIndex = 1350
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine123.Location = New System.Drawing.Point(151, 73)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(1, 367)
        Me.JalnorexLine123.TabIndex = 72
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine124.Location = New System.Drawing.Point(173, 2)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(1, 438)
        Me.JalnorexLine124.TabIndex = 74
        Me.JalnorexLine124.TabStop = False
        '
        'txtNogyoKazei1A
        '
        Me.txtNogyoKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNullOrMinValue
        Me.txtNogyoKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.InsideRight, False, Nothing, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1A.Location = New System.Drawing.Point(176, 86)
        Me.txtNogyoKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1A.Name = "txtNogyoKazei1A"
        Me.txtNogyoKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SmartEnter, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtNogyoKazei1A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1A.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.InsideRight, False, Nothing, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1A.TabIndex = 0
        Me.txtNogyoKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei1A.Value = Nothing
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine125.Location = New System.Drawing.Point(603, 9)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine125.TabIndex = 1347
        Me.JalnorexLine125.TabStop = False
        '
        'lblInput1Ax2
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Bottom"
        Me.lblInput1Ax2.Appearance = Appearance22
        Me.lblInput1Ax2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Ax2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ax2.Location = New System.Drawing.Point(174, 54)
        Me.lblInput1Ax2.Name = "lblInput1Ax2"
        Me.lblInput1Ax2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Ax2.TabIndex = 1329
        Me.lblInput1Ax2.Text = "Ａ"
        '
        'lblInput1Ax1
        '
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblInput1Ax1.Appearance = Appearance24
        Me.lblInput1Ax1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ax1.JustifyFull = True
        Me.lblInput1Ax1.JustifyPaddingLeft = 20
        Me.lblInput1Ax1.JustifyPaddingRight = 20
        Me.lblInput1Ax1.Location = New System.Drawing.Point(174, 18)
        Me.lblInput1Ax1.Name = "lblInput1Ax1"
        Me.lblInput1Ax1.Size = New System.Drawing.Size(142, 19)
        Me.lblInput1Ax1.TabIndex = 1328
        Me.lblInput1Ax1.Text = "決算額"
        '
        'lblInput1Kamoku
        '
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblInput1Kamoku.Appearance = Appearance25
        Me.lblInput1Kamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Kamoku.JustifyFull = True
        Me.lblInput1Kamoku.JustifyPaddingLeft = 30
        Me.lblInput1Kamoku.JustifyPaddingRight = 30
        Me.lblInput1Kamoku.Location = New System.Drawing.Point(2, 3)
        Me.lblInput1Kamoku.Name = "lblInput1Kamoku"
        Me.lblInput1Kamoku.Size = New System.Drawing.Size(171, 65)
        Me.lblInput1Kamoku.TabIndex = 1327
        Me.lblInput1Kamoku.Text = "科目"
        '
        'lblInput1Cx2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblInput1Cx2.Appearance = Appearance27
        Me.lblInput1Cx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Cx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx2.Location = New System.Drawing.Point(460, 34)
        Me.lblInput1Cx2.Name = "lblInput1Cx2"
        Me.lblInput1Cx2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Cx2.TabIndex = 1345
        Me.lblInput1Cx2.Text = "（Ａ－Ｂ）"
        '
        'lblInput1Cx3
        '
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblInput1Cx3.Appearance = Appearance108
        Me.lblInput1Cx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Cx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx3.Location = New System.Drawing.Point(460, 54)
        Me.lblInput1Cx3.Name = "lblInput1Cx3"
        Me.lblInput1Cx3.Size = New System.Drawing.Size(142, 16)
        Me.lblInput1Cx3.TabIndex = 1344
        Me.lblInput1Cx3.Text = "Ｃ"
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine127.LineWidth = 2
        Me.JalnorexLine127.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(1175, 2)
        Me.JalnorexLine127.TabIndex = 1326
        Me.JalnorexLine127.TabStop = False
        '
        'lblInput1Bx1
        '
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance70.TextHAlignAsString = "Left"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblInput1Bx1.Appearance = Appearance70
        Me.lblInput1Bx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx1.Location = New System.Drawing.Point(315, 15)
        Me.lblInput1Bx1.Name = "lblInput1Bx1"
        Me.lblInput1Bx1.Size = New System.Drawing.Size(147, 19)
        Me.lblInput1Bx1.TabIndex = 1331
        Me.lblInput1Bx1.Text = "Ａのうち課税取引に"
        '
        'lblInput1Bx2
        '
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance71.TextHAlignAsString = "Left"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblInput1Bx2.Appearance = Appearance71
        Me.lblInput1Bx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx2.Location = New System.Drawing.Point(316, 33)
        Me.lblInput1Bx2.Name = "lblInput1Bx2"
        Me.lblInput1Bx2.Size = New System.Drawing.Size(108, 23)
        Me.lblInput1Bx2.TabIndex = 1332
        Me.lblInput1Bx2.Text = "ならないもの"
        '
        'lblInput1Fx2
        '
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblInput1Fx2.Appearance = Appearance72
        Me.lblInput1Fx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx2.JustifyFull = True
        Me.lblInput1Fx2.JustifyPaddingLeft = 20
        Me.lblInput1Fx2.JustifyPaddingRight = 17
        Me.lblInput1Fx2.Location = New System.Drawing.Point(890, 32)
        Me.lblInput1Fx2.Name = "lblInput1Fx2"
        Me.lblInput1Fx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Fx2.TabIndex = 1342
        Me.lblInput1Fx2.Text = "7.8%適用分"
        '
        'lblInput1Fx3
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblInput1Fx3.Appearance = Appearance73
        Me.lblInput1Fx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Fx3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx3.Location = New System.Drawing.Point(890, 54)
        Me.lblInput1Fx3.Name = "lblInput1Fx3"
        Me.lblInput1Fx3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Fx3.TabIndex = 1343
        Me.lblInput1Fx3.Text = "Ｆ"
        '
        'lblInput1Fx1
        '
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Bottom"
        Me.lblInput1Fx1.Appearance = Appearance74
        Me.lblInput1Fx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Fx1.JustifyFull = True
        Me.lblInput1Fx1.JustifyPaddingLeft = 17
        Me.lblInput1Fx1.JustifyPaddingRight = 17
        Me.lblInput1Fx1.Location = New System.Drawing.Point(890, 11)
        Me.lblInput1Fx1.Name = "lblInput1Fx1"
        Me.lblInput1Fx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Fx1.TabIndex = 1341
        Me.lblInput1Fx1.Text = "うち標準税率"
        '
        'lblInput1Dx2
        '
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblInput1Dx2.Appearance = Appearance75
        Me.lblInput1Dx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx2.JustifyFull = True
        Me.lblInput1Dx2.JustifyPaddingLeft = 20
        Me.lblInput1Dx2.JustifyPaddingRight = 17
        Me.lblInput1Dx2.Location = New System.Drawing.Point(605, 32)
        Me.lblInput1Dx2.Name = "lblInput1Dx2"
        Me.lblInput1Dx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Dx2.TabIndex = 1337
        Me.lblInput1Dx2.Text = "6.24%適用分"
        '
        'lblInput1Ex1
        '
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblInput1Ex1.Appearance = Appearance103
        Me.lblInput1Ex1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Ex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Ex1.Location = New System.Drawing.Point(748, 54)
        Me.lblInput1Ex1.Name = "lblInput1Ex1"
        Me.lblInput1Ex1.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Ex1.TabIndex = 1340
        Me.lblInput1Ex1.Text = "Ｅ"
        '
        'lblInput1Dx1
        '
        Appearance104.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Bottom"
        Me.lblInput1Dx1.Appearance = Appearance104
        Me.lblInput1Dx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx1.JustifyFull = True
        Me.lblInput1Dx1.JustifyPaddingLeft = 17
        Me.lblInput1Dx1.JustifyPaddingRight = 17
        Me.lblInput1Dx1.Location = New System.Drawing.Point(605, 11)
        Me.lblInput1Dx1.Name = "lblInput1Dx1"
        Me.lblInput1Dx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput1Dx1.TabIndex = 1336
        Me.lblInput1Dx1.Text = "うち軽減税率"
        '
        'lblInput1Dx3
        '
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblInput1Dx3.Appearance = Appearance105
        Me.lblInput1Dx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Dx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Dx3.Location = New System.Drawing.Point(605, 54)
        Me.lblInput1Dx3.Name = "lblInput1Dx3"
        Me.lblInput1Dx3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput1Dx3.TabIndex = 1335
        Me.lblInput1Dx3.Text = "Ｄ"
        '
        'lblInput1Cx1
        '
        Appearance106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblInput1Cx1.Appearance = Appearance106
        Me.lblInput1Cx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Cx1.Location = New System.Drawing.Point(460, 13)
        Me.lblInput1Cx1.Name = "lblInput1Cx1"
        Me.lblInput1Cx1.Size = New System.Drawing.Size(142, 26)
        Me.lblInput1Cx1.TabIndex = 1334
        Me.lblInput1Cx1.Text = "課税取引金額"
        '
        'lblInput1Bx3
        '
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Bottom"
        Me.lblInput1Bx3.Appearance = Appearance107
        Me.lblInput1Bx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Bx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Bx3.Location = New System.Drawing.Point(317, 54)
        Me.lblInput1Bx3.Name = "lblInput1Bx3"
        Me.lblInput1Bx3.Size = New System.Drawing.Size(141, 16)
        Me.lblInput1Bx3.TabIndex = 1330
        Me.lblInput1Bx3.Text = "Ｂ"
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine128.LineWidth = 2
    End Sub
End Class
