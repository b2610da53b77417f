Partial Class frmShz8PerKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lineY12
        '
        Me.lineY12.Location = New System.Drawing.Point(1, 584)
        Me.lineY12.Name = "lineY12"
        Me.lineY12.Size = New System.Drawing.Size(1064, 1)
        Me.lineY12.TabIndex = 63
        Me.lineY12.TabStop = False
        '
        'lblShotoku1x4
        '
        appearance237.TextHAlignAsString = "Center"
        Me.lblShotoku1x4.Appearance = appearance237
        Me.lblShotoku1x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x4.Location = New System.Drawing.Point(19, 423)
        Me.lblShotoku1x4.Name = "lblShotoku1x4"
        Me.lblShotoku1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x4.TabIndex = 1831
        Me.lblShotoku1x4.Text = "係"
        '
        'lblShotoku1x3
        '
        appearance236.TextHAlignAsString = "Center"
        Me.lblShotoku1x3.Appearance = appearance236
        Me.lblShotoku1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x3.Location = New System.Drawing.Point(19, 409)
        Me.lblShotoku1x3.Name = "lblShotoku1x3"
        Me.lblShotoku1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x3.TabIndex = 1839
        Me.lblShotoku1x3.Text = "に"
        '
        'lblShotoku1x2
        '
        appearance235.TextHAlignAsString = "Center"
        Me.lblShotoku1x2.Appearance = appearance235
        Me.lblShotoku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x2.Location = New System.Drawing.Point(19, 394)
        Me.lblShotoku1x2.Name = "lblShotoku1x2"
        Me.lblShotoku1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x2.TabIndex = 1840
        Me.lblShotoku1x2.Text = "得"
        '
        'lblShotoku1x1
        '
        appearance238.TextHAlignAsString = "Center"
        Me.lblShotoku1x1.Appearance = appearance238
        Me.lblShotoku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x1.Location = New System.Drawing.Point(19, 379)
        Me.lblShotoku1x1.Name = "lblShotoku1x1"
        Me.lblShotoku1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x1.TabIndex = 1841
        Me.lblShotoku1x1.Text = "所"
        '
        'lblGyomuyoShisanNoShotokuJoto3x5
        '
        appearance239.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Appearance = appearance239
        Me.lblGyomuyoShisanNoShotokuJoto3x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Location = New System.Drawing.Point(48, 566)
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Name = "lblGyomuyoShisanNoShotokuJoto3x5"
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x5.TabIndex = 1843
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Text = "高"
        '
        'lblShotoku2x5
        '
        appearance240.TextHAlignAsString = "Center"
        Me.lblShotoku2x5.Appearance = appearance240
        Me.lblShotoku2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x5.Location = New System.Drawing.Point(41, 420)
        Me.lblShotoku2x5.Name = "lblShotoku2x5"
        Me.lblShotoku2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x5.TabIndex = 1844
        Me.lblShotoku2x5.Text = "高"
        '
        'lblGyomuyoShisanNoShotokuJoto1x6
        '
        appearance241.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Appearance = appearance241
        Me.lblGyomuyoShisanNoShotokuJoto1x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Location = New System.Drawing.Point(8, 566)
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Name = "lblGyomuyoShisanNoShotokuJoto1x6"
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x6.TabIndex = 1857
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Text = "の"
        '
        'lblGyomuyoShisanNoShotokuJoto2x7
        '
        appearance242.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x7.Appearance = appearance242
        Me.lblGyomuyoShisanNoShotokuJoto2x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x7.Location = New System.Drawing.Point(28, 566)
        Me.lblGyomuyoShisanNoShotokuJoto2x7.Name = "lblGyomuyoShisanNoShotokuJoto2x7"
        Me.lblGyomuyoShisanNoShotokuJoto2x7.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x7.TabIndex = 1853
        Me.lblGyomuyoShisanNoShotokuJoto2x7.Text = "る"
        '
        'lblFudosanShotoku2x5
        '
        appearance243.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x5.Appearance = appearance243
        Me.lblFudosanShotoku2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x5.Location = New System.Drawing.Point(41, 284)
        Me.lblFudosanShotoku2x5.Name = "lblFudosanShotoku2x5"
        Me.lblFudosanShotoku2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x5.TabIndex = 1842
        Me.lblFudosanShotoku2x5.Text = "高"
        '
        'lblGyomuyoShisanNoShotokuJoto3x4
        '
        appearance244.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Appearance = appearance244
        Me.lblGyomuyoShisanNoShotokuJoto3x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Location = New System.Drawing.Point(48, 541)
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Name = "lblGyomuyoShisanNoShotokuJoto3x4"
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x4.TabIndex = 1867
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Text = "上"
        '
        'lblGyomuyoShisanNoShotokuJoto1x5
        '
        appearance245.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Appearance = appearance245
        Me.lblGyomuyoShisanNoShotokuJoto1x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Location = New System.Drawing.Point(8, 545)
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Name = "lblGyomuyoShisanNoShotokuJoto1x5"
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x5.TabIndex = 1866
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Text = "産"
        '
        'lblShotoku2x4
        '
        appearance246.TextHAlignAsString = "Center"
        Me.lblShotoku2x4.Appearance = appearance246
        Me.lblShotoku2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x4.Location = New System.Drawing.Point(41, 398)
        Me.lblShotoku2x4.Name = "lblShotoku2x4"
        Me.lblShotoku2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x4.TabIndex = 1865
        Me.lblShotoku2x4.Text = "上"
        '
        'lblGyomuyoShisanNoShotokuJoto2x6
        '
        appearance247.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x6.Appearance = appearance247
        Me.lblGyomuyoShisanNoShotokuJoto2x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x6.Location = New System.Drawing.Point(28, 549)
        Me.lblGyomuyoShisanNoShotokuJoto2x6.Name = "lblGyomuyoShisanNoShotokuJoto2x6"
        Me.lblGyomuyoShisanNoShotokuJoto2x6.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x6.TabIndex = 1864
        Me.lblGyomuyoShisanNoShotokuJoto2x6.Text = "係"
        '
        'lblFudosanShotoku2x4
        '
        appearance248.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x4.Appearance = appearance248
        Me.lblFudosanShotoku2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x4.Location = New System.Drawing.Point(41, 261)
        Me.lblFudosanShotoku2x4.Name = "lblFudosanShotoku2x4"
        Me.lblFudosanShotoku2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x4.TabIndex = 1863
        Me.lblFudosanShotoku2x4.Text = "上"
        '
        'lblGyomuyoShisanNoShotokuJoto3x3
        '
        appearance249.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Appearance = appearance249
        Me.lblGyomuyoShisanNoShotokuJoto3x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Location = New System.Drawing.Point(48, 514)
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Name = "lblGyomuyoShisanNoShotokuJoto3x3"
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x3.TabIndex = 1862
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Text = "売"
        '
        'lblGyomuyoShisanNoShotokuJoto1x4
        '
        appearance250.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Appearance = appearance250
        Me.lblGyomuyoShisanNoShotokuJoto1x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Location = New System.Drawing.Point(8, 523)
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Name = "lblGyomuyoShisanNoShotokuJoto1x4"
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x4.TabIndex = 1861
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Text = "資"
        '
        'lblShotoku2x3
        '
        appearance251.TextHAlignAsString = "Center"
        Me.lblShotoku2x3.Appearance = appearance251
        Me.lblShotoku2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x3.Location = New System.Drawing.Point(41, 375)
        Me.lblShotoku2x3.Name = "lblShotoku2x3"
        Me.lblShotoku2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x3.TabIndex = 1860
        Me.lblShotoku2x3.Text = "売"
        '
        'lblGyomuyoShisanNoShotokuJoto2x5
        '
        appearance252.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Appearance = appearance252
        Me.lblGyomuyoShisanNoShotokuJoto2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Location = New System.Drawing.Point(28, 533)
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Name = "lblGyomuyoShisanNoShotokuJoto2x5"
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x5.TabIndex = 1859
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Text = "に"
        '
        'lblFudosanShotoku2x3
        '
        appearance253.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x3.Appearance = appearance253
        Me.lblFudosanShotoku2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x3.Location = New System.Drawing.Point(41, 241)
        Me.lblFudosanShotoku2x3.Name = "lblFudosanShotoku2x3"
        Me.lblFudosanShotoku2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x3.TabIndex = 1858
        Me.lblFudosanShotoku2x3.Text = "売"
        '
        'lblGyomuyoShisanNoShotokuJoto3x2
        '
        appearance254.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Appearance = appearance254
        Me.lblGyomuyoShisanNoShotokuJoto3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Location = New System.Drawing.Point(48, 487)
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Name = "lblGyomuyoShisanNoShotokuJoto3x2"
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x2.TabIndex = 1869
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Text = "税"
        '
        'lblGyomuyoShisanNoShotokuJoto1x3
        '
        appearance255.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Appearance = appearance255
        Me.lblGyomuyoShisanNoShotokuJoto1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Location = New System.Drawing.Point(8, 502)
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Name = "lblGyomuyoShisanNoShotokuJoto1x3"
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x3.TabIndex = 1856
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Text = "用"
        '
        'lblShotoku2x2
        '
        appearance256.TextHAlignAsString = "Center"
        Me.lblShotoku2x2.Appearance = appearance256
        Me.lblShotoku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x2.Location = New System.Drawing.Point(41, 351)
        Me.lblShotoku2x2.Name = "lblShotoku2x2"
        Me.lblShotoku2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x2.TabIndex = 1855
        Me.lblShotoku2x2.Text = "税"
        '
        'lblGyomuyoShisanNoShotokuJoto2x4
        '
        appearance257.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Appearance = appearance257
        Me.lblGyomuyoShisanNoShotokuJoto2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Location = New System.Drawing.Point(28, 516)
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Name = "lblGyomuyoShisanNoShotokuJoto2x4"
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x4.TabIndex = 1868
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Text = "得"
        '
        'lblGyomuyoShisanNoShotokuJoto2x3
        '
        appearance258.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Appearance = appearance258
        Me.lblGyomuyoShisanNoShotokuJoto2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Location = New System.Drawing.Point(28, 497)
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Name = "lblGyomuyoShisanNoShotokuJoto2x3"
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x3.TabIndex = 1868
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Text = "所"
        '
        'lblGyomuyoShisanNoShotokuJoto2x2
        '
        appearance259.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Appearance = appearance259
        Me.lblGyomuyoShisanNoShotokuJoto2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Location = New System.Drawing.Point(28, 478)
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Name = "lblGyomuyoShisanNoShotokuJoto2x2"
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x2.TabIndex = 1868
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Text = "渡"
        '
        'lblFudosanShotoku2x2
        '
        appearance260.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x2.Appearance = appearance260
        Me.lblFudosanShotoku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x2.Location = New System.Drawing.Point(41, 220)
        Me.lblFudosanShotoku2x2.Name = "lblFudosanShotoku2x2"
        Me.lblFudosanShotoku2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x2.TabIndex = 1854
        Me.lblFudosanShotoku2x2.Text = "税"
        '
        'lblGyomuyoShisanNoShotokuJoto3x1
        '
        appearance261.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Appearance = appearance261
        Me.lblGyomuyoShisanNoShotokuJoto3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Location = New System.Drawing.Point(48, 460)
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Name = "lblGyomuyoShisanNoShotokuJoto3x1"
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x1.TabIndex = 1852
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Text = "課"
        '
        'lblGyomuyoShisanNoShotokuJoto1x2
        '
        appearance262.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Appearance = appearance262
        Me.lblGyomuyoShisanNoShotokuJoto1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Location = New System.Drawing.Point(8, 480)
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Name = "lblGyomuyoShisanNoShotokuJoto1x2"
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x2.TabIndex = 1851
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Text = "務"
        '
        'lblShotoku2x1
        '
        appearance263.TextHAlignAsString = "Center"
        Me.lblShotoku2x1.Appearance = appearance263
        Me.lblShotoku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x1.Location = New System.Drawing.Point(41, 329)
        Me.lblShotoku2x1.Name = "lblShotoku2x1"
        Me.lblShotoku2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x1.TabIndex = 1850
        Me.lblShotoku2x1.Text = "課"
        '
        'lblGyomuyoShisanNoShotokuJoto2x1
        '
        appearance264.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Appearance = appearance264
        Me.lblGyomuyoShisanNoShotokuJoto2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Location = New System.Drawing.Point(28, 460)
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Name = "lblGyomuyoShisanNoShotokuJoto2x1"
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x1.TabIndex = 1849
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Text = "譲"
        '
        'lblFudosanShotoku2x1
        '
        appearance265.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x1.Appearance = appearance265
        Me.lblFudosanShotoku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x1.Location = New System.Drawing.Point(41, 199)
        Me.lblFudosanShotoku2x1.Name = "lblFudosanShotoku2x1"
        Me.lblFudosanShotoku2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x1.TabIndex = 1848
        Me.lblFudosanShotoku2x1.Text = "課"
        '
        'lblGyomuyoShisanNoShotokuJoto1x1
        '
        appearance266.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Appearance = appearance266
        Me.lblGyomuyoShisanNoShotokuJoto1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Location = New System.Drawing.Point(8, 460)
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Name = "lblGyomuyoShisanNoShotokuJoto1x1"
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x1.TabIndex = 1847
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Text = "業"
        '
        'lblFudosanShotoku1x8
        '
        appearance267.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x8.Appearance = appearance267
        Me.lblFudosanShotoku1x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x8.Location = New System.Drawing.Point(19, 311)
        Me.lblFudosanShotoku1x8.Name = "lblFudosanShotoku1x8"
        Me.lblFudosanShotoku1x8.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x8.TabIndex = 1845
        Me.lblFudosanShotoku1x8.Text = "る"
        '
        'lblFudosanShotoku1x7
        '
        appearance268.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x7.Appearance = appearance268
        Me.lblFudosanShotoku1x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x7.Location = New System.Drawing.Point(19, 296)
        Me.lblFudosanShotoku1x7.Name = "lblFudosanShotoku1x7"
        Me.lblFudosanShotoku1x7.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x7.TabIndex = 1836
        Me.lblFudosanShotoku1x7.Text = "係"
        '
        'lblFudosanShotoku1x6
        '
        appearance269.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x6.Appearance = appearance269
        Me.lblFudosanShotoku1x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x6.Location = New System.Drawing.Point(19, 281)
        Me.lblFudosanShotoku1x6.Name = "lblFudosanShotoku1x6"
        Me.lblFudosanShotoku1x6.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x6.TabIndex = 1835
        Me.lblFudosanShotoku1x6.Text = "に"
        '
        'lblFudosanShotoku1x5
        '
        appearance270.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x5.Appearance = appearance270
        Me.lblFudosanShotoku1x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x5.Location = New System.Drawing.Point(19, 265)
        Me.lblFudosanShotoku1x5.Name = "lblFudosanShotoku1x5"
        Me.lblFudosanShotoku1x5.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x5.TabIndex = 1834
        Me.lblFudosanShotoku1x5.Text = "得"
        '
        'lblFudosanShotoku1x4
        '
        appearance271.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x4.Appearance = appearance271
        Me.lblFudosanShotoku1x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x4.Location = New System.Drawing.Point(19, 249)
        Me.lblFudosanShotoku1x4.Name = "lblFudosanShotoku1x4"
        Me.lblFudosanShotoku1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x4.TabIndex = 1833
        Me.lblFudosanShotoku1x4.Text = "所"
        '
        'lblFudosanShotoku1x3
        '
        appearance272.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x3.Appearance = appearance272
        Me.lblFudosanShotoku1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x3.Location = New System.Drawing.Point(19, 231)
        Me.lblFudosanShotoku1x3.Name = "lblFudosanShotoku1x3"
        Me.lblFudosanShotoku1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x3.TabIndex = 1832
        Me.lblFudosanShotoku1x3.Text = "産"
        '
        'lblFudosanShotoku1x2
        '
        appearance273.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x2.Appearance = appearance273
        Me.lblFudosanShotoku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x2.Location = New System.Drawing.Point(19, 214)
        Me.lblFudosanShotoku1x2.Name = "lblFudosanShotoku1x2"
        Me.lblFudosanShotoku1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x2.TabIndex = 1837
        Me.lblFudosanShotoku1x2.Text = "動"
        '
        'lblFudosanShotoku1x1
        '
        appearance274.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x1.Appearance = appearance274
        Me.lblFudosanShotoku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x1.Location = New System.Drawing.Point(19, 199)
        Me.lblFudosanShotoku1x1.Name = "lblFudosanShotoku1x1"
        Me.lblFudosanShotoku1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x1.TabIndex = 1838
        Me.lblFudosanShotoku1x1.Text = "不"
        '
        'lblJigyoShotoku2x5
        '
        appearance275.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x5.Appearance = appearance275
        Me.lblJigyoShotoku2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x5.Location = New System.Drawing.Point(41, 161)
        Me.lblJigyoShotoku2x5.Name = "lblJigyoShotoku2x5"
        Me.lblJigyoShotoku2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x5.TabIndex = 1825
        Me.lblJigyoShotoku2x5.Text = "高"
        '
        'lblJigyoShotoku2x4
        '
        appearance276.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x4.Appearance = appearance276
        Me.lblJigyoShotoku2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x4.Location = New System.Drawing.Point(41, 136)
        Me.lblJigyoShotoku2x4.Name = "lblJigyoShotoku2x4"
        Me.lblJigyoShotoku2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x4.TabIndex = 1826
        Me.lblJigyoShotoku2x4.Text = "上"
        '
        'lblJigyoShotoku2x3
        '
        appearance277.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x3.Appearance = appearance277
        Me.lblJigyoShotoku2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x3.Location = New System.Drawing.Point(41, 115)
        Me.lblJigyoShotoku2x3.Name = "lblJigyoShotoku2x3"
        Me.lblJigyoShotoku2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x3.TabIndex = 1827
        Me.lblJigyoShotoku2x3.Text = "売"
        '
        'lblJigyoShotoku2x2
        '
        appearance278.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x2.Appearance = appearance278
        Me.lblJigyoShotoku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
