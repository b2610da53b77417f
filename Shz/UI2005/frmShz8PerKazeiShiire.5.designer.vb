Partial Public Class frmShz8PerKazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblShotoku1x4
        '
        Me.lblShotoku1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x4.Location = New System.Drawing.Point(19, 437)
        Me.lblShotoku1x4.Name = "lblShotoku1x4"
        Me.lblShotoku1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x4.TabIndex = 899
        Me.lblShotoku1x4.Text = "係"
        '
        'lblShotoku1x3
        '
        Appearance131.TextHAlignAsString = "Center"
        Me.lblShotoku1x3.Appearance = Appearance131
        Me.lblShotoku1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x3.Location = New System.Drawing.Point(19, 419)
        Me.lblShotoku1x3.Name = "lblShotoku1x3"
        Me.lblShotoku1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x3.TabIndex = 899
        Me.lblShotoku1x3.Text = "に"
        '
        'lblShotoku1x2
        '
        Appearance55.TextHAlignAsString = "Center"
        Me.lblShotoku1x2.Appearance = Appearance55
        Me.lblShotoku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x2.Location = New System.Drawing.Point(19, 402)
        Me.lblShotoku1x2.Name = "lblShotoku1x2"
        Me.lblShotoku1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x2.TabIndex = 899
        Me.lblShotoku1x2.Text = "得"
        '
        'lblShotoku1x1
        '
        Appearance149.TextHAlignAsString = "Center"
        Me.lblShotoku1x1.Appearance = Appearance149
        Me.lblShotoku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x1.Location = New System.Drawing.Point(20, 384)
        Me.lblShotoku1x1.Name = "lblShotoku1x1"
        Me.lblShotoku1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x1.TabIndex = 899
        Me.lblShotoku1x1.Text = "所"
        '
        'lblGyomuyoShisanNoShotokuJoto3x5
        '
        Appearance148.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Appearance = Appearance148
        Me.lblGyomuyoShisanNoShotokuJoto3x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Location = New System.Drawing.Point(48, 565)
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Name = "lblGyomuyoShisanNoShotokuJoto3x5"
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x5.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto3x5.Text = "高"
        '
        'lblShotoku2x6
        '
        Appearance147.TextHAlignAsString = "Center"
        Me.lblShotoku2x6.Appearance = Appearance147
        Me.lblShotoku2x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x6.Location = New System.Drawing.Point(41, 436)
        Me.lblShotoku2x6.Name = "lblShotoku2x6"
        Me.lblShotoku2x6.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x6.TabIndex = 900
        Me.lblShotoku2x6.Text = "高"
        '
        'lblGyomuyoShisanNoShotokuJoto1x6
        '
        Appearance146.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Appearance = Appearance146
        Me.lblGyomuyoShisanNoShotokuJoto1x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Location = New System.Drawing.Point(8, 565)
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Name = "lblGyomuyoShisanNoShotokuJoto1x6"
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x6.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto1x6.Text = "の"
        '
        'lblGyomuyoShisanNoShotokuJoto2x5
        '
        Appearance145.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Appearance = Appearance145
        Me.lblGyomuyoShisanNoShotokuJoto2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Location = New System.Drawing.Point(28, 565)
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Name = "lblGyomuyoShisanNoShotokuJoto2x5"
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x5.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto2x5.Text = "る"
        '
        'lblFudosanShotoku2x6
        '
        Appearance144.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x6.Appearance = Appearance144
        Me.lblFudosanShotoku2x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x6.Location = New System.Drawing.Point(41, 307)
        Me.lblFudosanShotoku2x6.Name = "lblFudosanShotoku2x6"
        Me.lblFudosanShotoku2x6.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x6.TabIndex = 900
        Me.lblFudosanShotoku2x6.Text = "高"
        '
        'lblGyomuyoShisanNoShotokuJoto3x4
        '
        Appearance143.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Appearance = Appearance143
        Me.lblGyomuyoShisanNoShotokuJoto3x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Location = New System.Drawing.Point(48, 540)
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Name = "lblGyomuyoShisanNoShotokuJoto3x4"
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x4.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto3x4.Text = "入"
        '
        'lblGyomuyoShisanNoShotokuJoto1x5
        '
        Appearance142.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Appearance = Appearance142
        Me.lblGyomuyoShisanNoShotokuJoto1x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Location = New System.Drawing.Point(8, 544)
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Name = "lblGyomuyoShisanNoShotokuJoto1x5"
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x5.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto1x5.Text = "産"
        '
        'lblShotoku2x5
        '
        Appearance141.TextHAlignAsString = "Center"
        Me.lblShotoku2x5.Appearance = Appearance141
        Me.lblShotoku2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x5.Location = New System.Drawing.Point(41, 415)
        Me.lblShotoku2x5.Name = "lblShotoku2x5"
        Me.lblShotoku2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x5.TabIndex = 900
        Me.lblShotoku2x5.Text = "入"
        '
        'lblGyomuyoShisanNoShotokuJoto2x4
        '
        Appearance140.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Appearance = Appearance140
        Me.lblGyomuyoShisanNoShotokuJoto2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Location = New System.Drawing.Point(28, 540)
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Name = "lblGyomuyoShisanNoShotokuJoto2x4"
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x4.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto2x4.Text = "係"
        '
        'lblFudosanShotoku2x5
        '
        Appearance139.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x5.Appearance = Appearance139
        Me.lblFudosanShotoku2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x5.Location = New System.Drawing.Point(41, 286)
        Me.lblFudosanShotoku2x5.Name = "lblFudosanShotoku2x5"
        Me.lblFudosanShotoku2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x5.TabIndex = 900
        Me.lblFudosanShotoku2x5.Text = "入"
        '
        'lblGyomuyoShisanNoShotokuJoto3x3
        '
        Appearance138.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Appearance = Appearance138
        Me.lblGyomuyoShisanNoShotokuJoto3x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Location = New System.Drawing.Point(48, 513)
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Name = "lblGyomuyoShisanNoShotokuJoto3x3"
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x3.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto3x3.Text = "仕"
        '
        'lblGyomuyoShisanNoShotokuJoto1x4
        '
        Appearance137.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Appearance = Appearance137
        Me.lblGyomuyoShisanNoShotokuJoto1x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Location = New System.Drawing.Point(8, 522)
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Name = "lblGyomuyoShisanNoShotokuJoto1x4"
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x4.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto1x4.Text = "資"
        '
        'lblShotoku2x4
        '
        Appearance136.TextHAlignAsString = "Center"
        Me.lblShotoku2x4.Appearance = Appearance136
        Me.lblShotoku2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x4.Location = New System.Drawing.Point(41, 393)
        Me.lblShotoku2x4.Name = "lblShotoku2x4"
        Me.lblShotoku2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x4.TabIndex = 900
        Me.lblShotoku2x4.Text = "仕"
        '
        'lblGyomuyoShisanNoShotokuJoto2x3
        '
        Appearance135.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Appearance = Appearance135
        Me.lblGyomuyoShisanNoShotokuJoto2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Location = New System.Drawing.Point(28, 513)
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Name = "lblGyomuyoShisanNoShotokuJoto2x3"
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x3.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto2x3.Text = "に"
        '
        'lblFudosanShotoku2x4
        '
        Appearance157.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x4.Appearance = Appearance157
        Me.lblFudosanShotoku2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x4.Location = New System.Drawing.Point(41, 264)
        Me.lblFudosanShotoku2x4.Name = "lblFudosanShotoku2x4"
        Me.lblFudosanShotoku2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x4.TabIndex = 900
        Me.lblFudosanShotoku2x4.Text = "仕"
        '
        'lblGyomuyoShisanNoShotokuJoto3x2
        '
        Appearance156.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Appearance = Appearance156
        Me.lblGyomuyoShisanNoShotokuJoto3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Location = New System.Drawing.Point(48, 486)
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Name = "lblGyomuyoShisanNoShotokuJoto3x2"
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x2.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto3x2.Text = "税"
        '
        'lblGyomuyoShisanNoShotokuJoto1x3
        '
        Appearance155.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Appearance = Appearance155
        Me.lblGyomuyoShisanNoShotokuJoto1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Location = New System.Drawing.Point(8, 501)
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Name = "lblGyomuyoShisanNoShotokuJoto1x3"
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x3.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto1x3.Text = "用"
        '
        'lblShotoku2x3
        '
        Appearance154.TextHAlignAsString = "Center"
        Me.lblShotoku2x3.Appearance = Appearance154
        Me.lblShotoku2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x3.Location = New System.Drawing.Point(41, 372)
        Me.lblShotoku2x3.Name = "lblShotoku2x3"
        Me.lblShotoku2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x3.TabIndex = 900
        Me.lblShotoku2x3.Text = "税"
        '
        'lblGyomuyoShisanNoShotokuJoto2x2
        '
        Appearance153.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Appearance = Appearance153
        Me.lblGyomuyoShisanNoShotokuJoto2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Location = New System.Drawing.Point(28, 486)
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Name = "lblGyomuyoShisanNoShotokuJoto2x2"
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x2.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto2x2.Text = "得"
        '
        'lblFudosanShotoku2x3
        '
        Appearance152.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x3.Appearance = Appearance152
        Me.lblFudosanShotoku2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x3.Location = New System.Drawing.Point(41, 243)
        Me.lblFudosanShotoku2x3.Name = "lblFudosanShotoku2x3"
        Me.lblFudosanShotoku2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x3.TabIndex = 900
        Me.lblFudosanShotoku2x3.Text = "税"
        '
        'lblGyomuyoShisanNoShotokuJoto3x1
        '
        Appearance151.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Appearance = Appearance151
        Me.lblGyomuyoShisanNoShotokuJoto3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Location = New System.Drawing.Point(48, 459)
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Name = "lblGyomuyoShisanNoShotokuJoto3x1"
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto3x1.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto3x1.Text = "課"
        '
        'lblGyomuyoShisanNoShotokuJoto1x2
        '
        Appearance150.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Appearance = Appearance150
        Me.lblGyomuyoShisanNoShotokuJoto1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Location = New System.Drawing.Point(8, 479)
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Name = "lblGyomuyoShisanNoShotokuJoto1x2"
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x2.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto1x2.Text = "務"
        '
        'lblShotoku2x2
        '
        Appearance165.TextHAlignAsString = "Center"
        Me.lblShotoku2x2.Appearance = Appearance165
        Me.lblShotoku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x2.Location = New System.Drawing.Point(41, 350)
        Me.lblShotoku2x2.Name = "lblShotoku2x2"
        Me.lblShotoku2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x2.TabIndex = 900
        Me.lblShotoku2x2.Text = "課"
        '
        'lblGyomuyoShisanNoShotokuJoto2x1
        '
        Appearance164.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Appearance = Appearance164
        Me.lblGyomuyoShisanNoShotokuJoto2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Location = New System.Drawing.Point(28, 459)
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Name = "lblGyomuyoShisanNoShotokuJoto2x1"
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto2x1.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto2x1.Text = "取"
        '
        'lblFudosanShotoku2x2
        '
        Appearance163.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x2.Appearance = Appearance163
        Me.lblFudosanShotoku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x2.Location = New System.Drawing.Point(41, 221)
        Me.lblFudosanShotoku2x2.Name = "lblFudosanShotoku2x2"
        Me.lblFudosanShotoku2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x2.TabIndex = 900
        Me.lblFudosanShotoku2x2.Text = "課"
        '
        'lblGyomuyoShisanNoShotokuJoto1x1
        '
        Appearance162.TextHAlignAsString = "Center"
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Appearance = Appearance162
        Me.lblGyomuyoShisanNoShotokuJoto1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Location = New System.Drawing.Point(8, 459)
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Name = "lblGyomuyoShisanNoShotokuJoto1x1"
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblGyomuyoShisanNoShotokuJoto1x1.TabIndex = 900
        Me.lblGyomuyoShisanNoShotokuJoto1x1.Text = "業"
        '
        'lblShotoku2x1
        '
        Appearance161.TextHAlignAsString = "Center"
        Me.lblShotoku2x1.Appearance = Appearance161
        Me.lblShotoku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2x1.Location = New System.Drawing.Point(41, 330)
        Me.lblShotoku2x1.Name = "lblShotoku2x1"
        Me.lblShotoku2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku2x1.TabIndex = 900
        Me.lblShotoku2x1.Text = "る"
        '
        'lblFudosanShotoku2x1
        '
        Appearance160.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku2x1.Appearance = Appearance160
        Me.lblFudosanShotoku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku2x1.Location = New System.Drawing.Point(41, 201)
        Me.lblFudosanShotoku2x1.Name = "lblFudosanShotoku2x1"
        Me.lblFudosanShotoku2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku2x1.TabIndex = 900
        Me.lblFudosanShotoku2x1.Text = "る"
        '
        'lblFudosanShotoku1x7
        '
        Appearance167.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x7.Appearance = Appearance167
        Me.lblFudosanShotoku1x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x7.Location = New System.Drawing.Point(19, 308)
        Me.lblFudosanShotoku1x7.Name = "lblFudosanShotoku1x7"
        Me.lblFudosanShotoku1x7.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x7.TabIndex = 899
        Me.lblFudosanShotoku1x7.Text = "係"
        '
        'lblFudosanShotoku1x6
        '
        Appearance166.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x6.Appearance = Appearance166
        Me.lblFudosanShotoku1x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x6.Location = New System.Drawing.Point(19, 291)
        Me.lblFudosanShotoku1x6.Name = "lblFudosanShotoku1x6"
        Me.lblFudosanShotoku1x6.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x6.TabIndex = 899
        Me.lblFudosanShotoku1x6.Text = "に"
        '
        'lblFudosanShotoku1x5
        '
        Appearance159.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x5.Appearance = Appearance159
        Me.lblFudosanShotoku1x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x5.Location = New System.Drawing.Point(19, 274)
        Me.lblFudosanShotoku1x5.Name = "lblFudosanShotoku1x5"
        Me.lblFudosanShotoku1x5.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x5.TabIndex = 899
        Me.lblFudosanShotoku1x5.Text = "得"
        '
        'lblFudosanShotoku1x4
        '
        Appearance158.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x4.Appearance = Appearance158
        Me.lblFudosanShotoku1x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x4.Location = New System.Drawing.Point(19, 256)
        Me.lblFudosanShotoku1x4.Name = "lblFudosanShotoku1x4"
        Me.lblFudosanShotoku1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x4.TabIndex = 899
        Me.lblFudosanShotoku1x4.Text = "所"
        '
        'lblFudosanShotoku1x3
        '
        Appearance168.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x3.Appearance = Appearance168
        Me.lblFudosanShotoku1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x3.Location = New System.Drawing.Point(19, 237)
        Me.lblFudosanShotoku1x3.Name = "lblFudosanShotoku1x3"
        Me.lblFudosanShotoku1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x3.TabIndex = 899
        Me.lblFudosanShotoku1x3.Text = "産"
        '
        'lblFudosanShotoku1x2
        '
        Appearance169.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x2.Appearance = Appearance169
        Me.lblFudosanShotoku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x2.Location = New System.Drawing.Point(19, 218)
        Me.lblFudosanShotoku1x2.Name = "lblFudosanShotoku1x2"
        Me.lblFudosanShotoku1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x2.TabIndex = 899
        Me.lblFudosanShotoku1x2.Text = "動"
        '
        'lblFudosanShotoku1x1
        '
        Appearance170.TextHAlignAsString = "Center"
        Me.lblFudosanShotoku1x1.Appearance = Appearance170
        Me.lblFudosanShotoku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku1x1.Location = New System.Drawing.Point(19, 200)
        Me.lblFudosanShotoku1x1.Name = "lblFudosanShotoku1x1"
        Me.lblFudosanShotoku1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblFudosanShotoku1x1.TabIndex = 899
        Me.lblFudosanShotoku1x1.Text = "不"
        '
        'lblJigyoShotoku2x6
        '
        Appearance171.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x6.Appearance = Appearance171
        Me.lblJigyoShotoku2x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x6.Location = New System.Drawing.Point(41, 174)
        Me.lblJigyoShotoku2x6.Name = "lblJigyoShotoku2x6"
        Me.lblJigyoShotoku2x6.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x6.TabIndex = 900
        Me.lblJigyoShotoku2x6.Text = "高"
        '
        'lblJigyoShotoku2x5
        '
        Appearance172.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x5.Appearance = Appearance172
        Me.lblJigyoShotoku2x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x5.Location = New System.Drawing.Point(41, 154)
        Me.lblJigyoShotoku2x5.Name = "lblJigyoShotoku2x5"
        Me.lblJigyoShotoku2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x5.TabIndex = 900
        Me.lblJigyoShotoku2x5.Text = "入"
        '
        'lblJigyoShotoku2x4
        '
        Appearance173.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x4.Appearance = Appearance173
        Me.lblJigyoShotoku2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x4.Location = New System.Drawing.Point(41, 135)
        Me.lblJigyoShotoku2x4.Name = "lblJigyoShotoku2x4"
        Me.lblJigyoShotoku2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x4.TabIndex = 900
        Me.lblJigyoShotoku2x4.Text = "仕"
        '
        'lblJigyoShotoku2x3
        '
        Appearance174.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x3.Appearance = Appearance174
        Me.lblJigyoShotoku2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x3.Location = New System.Drawing.Point(41, 113)
        Me.lblJigyoShotoku2x3.Name = "lblJigyoShotoku2x3"
        Me.lblJigyoShotoku2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x3.TabIndex = 900
        Me.lblJigyoShotoku2x3.Text = "税"
        '
        'lblJigyoShotoku2x2
        '
        Appearance175.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x2.Appearance = Appearance175
        Me.lblJigyoShotoku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x2.Location = New System.Drawing.Point(41, 91)
        Me.lblJigyoShotoku2x2.Name = "lblJigyoShotoku2x2"
        Me.lblJigyoShotoku2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x2.TabIndex = 900
        Me.lblJigyoShotoku2x2.Text = "課"
        '
        'lblJigyoShotoku2x1
        '
        Appearance176.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x1.Appearance = Appearance176
        Me.lblJigyoShotoku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
