Partial Public Class frmShzKazeiUriage
    Inherits frmShzTreePageBase

    '''<summary>
    '''コンポーネント デザイナーサポートに必要なメソッドです。 
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance347 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance348 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance349 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance350 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance351 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance352 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance353 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance354 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance355 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance356 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance357 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance358 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance359 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance360 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance361 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance362 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance363 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance364 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance365 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance366 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance367 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance369 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance370 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance371 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance372 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance373 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance374 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance375 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance376 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance377 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance378 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine29.TabIndex = 79
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine28.Location = New System.Drawing.Point(58, 245)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine28.TabIndex = 78
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine27.Location = New System.Drawing.Point(58, 294)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine27.TabIndex = 77
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine26.Location = New System.Drawing.Point(58, 343)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine26.TabIndex = 76
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine25.Location = New System.Drawing.Point(58, 392)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine25.TabIndex = 75
        Me.JalnorexLine25.TabStop = False
        '
        'lblNaiyo3
        '
        Appearance347.TextHAlignAsString = "Center"
        Me.lblNaiyo3.Appearance = Appearance347
        Me.lblNaiyo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo3.JustifyFull = True
        Me.lblNaiyo3.JustifyPaddingLeft = 10
        Me.lblNaiyo3.JustifyPaddingRight = 10
        Me.lblNaiyo3.Location = New System.Drawing.Point(69, 125)
        Me.lblNaiyo3.Name = "lblNaiyo3"
        Me.lblNaiyo3.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo3.TabIndex = 74
        Me.lblNaiyo3.Text = "（課税取引金額計算表（事業所得用）の①Ｃ欄の金額）"
        '
        'lblMeisai3
        '
        Appearance348.TextHAlignAsString = "Center"
        Me.lblMeisai3.Appearance = Appearance348
        Me.lblMeisai3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai3.JustifyFull = True
        Me.lblMeisai3.JustifyPaddingLeft = 10
        Me.lblMeisai3.JustifyPaddingRight = 10
        Me.lblMeisai3.Location = New System.Drawing.Point(69, 104)
        Me.lblMeisai3.Name = "lblMeisai3"
        Me.lblMeisai3.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai3.TabIndex = 5
        Me.lblMeisai3.Text = "差引課税売上高（①－②）"
        '
        'lblNaiyo2
        '
        Appearance349.TextHAlignAsString = "Center"
        Me.lblNaiyo2.Appearance = Appearance349
        Me.lblNaiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo2.JustifyFull = True
        Me.lblNaiyo2.JustifyPaddingLeft = 10
        Me.lblNaiyo2.JustifyPaddingRight = 10
        Me.lblNaiyo2.Location = New System.Drawing.Point(69, 75)
        Me.lblNaiyo2.Name = "lblNaiyo2"
        Me.lblNaiyo2.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo2.TabIndex = 72
        Me.lblNaiyo2.Text = "（課税取引金額計算表（事業所得用）の①Ｂ欄の金額）"
        '
        'lblNaiyo1
        '
        Appearance350.TextHAlignAsString = "Center"
        Me.lblNaiyo1.Appearance = Appearance350
        Me.lblNaiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo1.JustifyFull = True
        Me.lblNaiyo1.JustifyPaddingLeft = 10
        Me.lblNaiyo1.JustifyPaddingRight = 10
        Me.lblNaiyo1.Location = New System.Drawing.Point(69, 27)
        Me.lblNaiyo1.Name = "lblNaiyo1"
        Me.lblNaiyo1.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo1.TabIndex = 70
        Me.lblNaiyo1.Text = "（課税取引金額計算表（事業所得用）の①Ａ欄の金額）"
        '
        'lblMeisai1
        '
        Appearance351.TextHAlignAsString = "Center"
        Me.lblMeisai1.Appearance = Appearance351
        Me.lblMeisai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai1.JustifyFull = True
        Me.lblMeisai1.JustifyPaddingLeft = 10
        Me.lblMeisai1.JustifyPaddingRight = 10
        Me.lblMeisai1.Location = New System.Drawing.Point(69, 6)
        Me.lblMeisai1.Name = "lblMeisai1"
        Me.lblMeisai1.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai1.TabIndex = 3
        Me.lblMeisai1.Text = "損益計算書の売上（収入）金額"
        '
        'lblGyoumu2
        '
        Appearance352.TextHAlignAsString = "Center"
        Me.lblGyoumu2.Appearance = Appearance352
        Me.lblGyoumu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoumu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoumu2.Location = New System.Drawing.Point(28, 603)
        Me.lblGyoumu2.Name = "lblGyoumu2"
        Me.lblGyoumu2.Size = New System.Drawing.Size(19, 123)
        Me.lblGyoumu2.TabIndex = 69
        Me.lblGyoumu2.Text = "得に係る課税売上高"
        '
        'lblGyoumu1
        '
        Appearance353.TextHAlignAsString = "Center"
        Me.lblGyoumu1.Appearance = Appearance353
        Me.lblGyoumu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoumu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoumu1.Location = New System.Drawing.Point(10, 603)
        Me.lblGyoumu1.Name = "lblGyoumu1"
        Me.lblGyoumu1.Size = New System.Drawing.Size(19, 123)
        Me.lblGyoumu1.TabIndex = 68
        Me.lblGyoumu1.Text = "業務用資産の譲渡所"
        '
        'lblShotoku2
        '
        Appearance354.TextHAlignAsString = "Center"
        Me.lblShotoku2.Appearance = Appearance354
        Me.lblShotoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2.Location = New System.Drawing.Point(28, 457)
        Me.lblShotoku2.Name = "lblShotoku2"
        Me.lblShotoku2.Size = New System.Drawing.Size(19, 123)
        Me.lblShotoku2.TabIndex = 67
        Me.lblShotoku2.Text = "課税売上高"
        '
        'lblShotoku1
        '
        Appearance355.TextHAlignAsString = "Center"
        Me.lblShotoku1.Appearance = Appearance355
        Me.lblShotoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1.Location = New System.Drawing.Point(9, 505)
        Me.lblShotoku1.Name = "lblShotoku1"
        Me.lblShotoku1.Size = New System.Drawing.Size(19, 77)
        Me.lblShotoku1.TabIndex = 66
        Me.lblShotoku1.Text = "所得に係る"
        '
        'lblFudousan2
        '
        Appearance356.TextHAlignAsString = "Center"
        Me.lblFudousan2.Appearance = Appearance356
        Me.lblFudousan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudousan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudousan2.Location = New System.Drawing.Point(28, 309)
        Me.lblFudousan2.Name = "lblFudousan2"
        Me.lblFudousan2.Size = New System.Drawing.Size(19, 123)
        Me.lblFudousan2.TabIndex = 64
        Me.lblFudousan2.Text = "課税売上高"
        '
        'lblFudousan1
        '
        Appearance357.TextHAlignAsString = "Center"
        Me.lblFudousan1.Appearance = Appearance357
        Me.lblFudousan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudousan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudousan1.Location = New System.Drawing.Point(9, 309)
        Me.lblFudousan1.Name = "lblFudousan1"
        Me.lblFudousan1.Size = New System.Drawing.Size(19, 123)
        Me.lblFudousan1.TabIndex = 63
        Me.lblFudousan1.Text = "不動産所得に係る"
        '
        'lblKirisute
        '
        Me.lblKirisute.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKirisute.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKirisute.Location = New System.Drawing.Point(601, 817)
        Me.lblKirisute.Name = "lblKirisute"
        Me.lblKirisute.Size = New System.Drawing.Size(165, 15)
        Me.lblKirisute.TabIndex = 62
        Me.lblKirisute.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine21.Location = New System.Drawing.Point(599, 784)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(177, 152)
        Me.JalnorexLine21.TabIndex = 60
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine20.Location = New System.Drawing.Point(599, 490)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine20.TabIndex = 59
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine19.Location = New System.Drawing.Point(599, 441)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine19.TabIndex = 58
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine18.Location = New System.Drawing.Point(599, 735)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine18.TabIndex = 57
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine17.Location = New System.Drawing.Point(599, 686)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine17.TabIndex = 56
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine16.Location = New System.Drawing.Point(599, 637)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine16.TabIndex = 55
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine15.Location = New System.Drawing.Point(599, 588)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine15.TabIndex = 54
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine14.Location = New System.Drawing.Point(599, 539)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine14.TabIndex = 53
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine12.Location = New System.Drawing.Point(599, 245)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine12.TabIndex = 51
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine9.Location = New System.Drawing.Point(599, 392)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine9.TabIndex = 48
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine8.Location = New System.Drawing.Point(599, 49)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine8.TabIndex = 47
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine7.Location = New System.Drawing.Point(599, 98)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine7.TabIndex = 46
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine5.Location = New System.Drawing.Point(599, -1)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 51)
        Me.JalnorexLine5.TabIndex = 44
        Me.JalnorexLine5.TabStop = False
        '
        'lblNo17
        '
        Appearance358.TextHAlignAsString = "Center"
        Appearance358.TextVAlignAsString = "Middle"
        Me.lblNo17.Appearance = Appearance358
        Me.lblNo17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.Location = New System.Drawing.Point(568, 784)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(32, 152)
        Me.lblNo17.TabIndex = 41
        Me.lblNo17.Text = "⑰"
        '
        'lblNo15
        '
        Appearance359.TextHAlignAsString = "Center"
        Appearance359.TextVAlignAsString = "Middle"
        Me.lblNo15.Appearance = Appearance359
        Me.lblNo15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(568, 686)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(32, 50)
        Me.lblNo15.TabIndex = 40
        Me.lblNo15.Text = "⑮"
        '
        'lblNo16
        '
        Appearance360.TextHAlignAsString = "Center"
        Appearance360.TextVAlignAsString = "Middle"
        Me.lblNo16.Appearance = Appearance360
        Me.lblNo16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(568, 735)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(32, 50)
        Me.lblNo16.TabIndex = 39
        Me.lblNo16.Text = "⑯"
        '
        'lblNo9
        '
        Appearance361.TextHAlignAsString = "Center"
        Appearance361.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = Appearance361
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(568, 392)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(32, 50)
        Me.lblNo9.TabIndex = 38
        Me.lblNo9.Text = "⑨"
        '
        'lblNo10
        '
        Appearance362.TextHAlignAsString = "Center"
        Appearance362.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance362
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(568, 441)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(32, 50)
        Me.lblNo10.TabIndex = 37
        Me.lblNo10.Text = "⑩"
        '
        'lblNo11
        '
        Appearance363.TextHAlignAsString = "Center"
        Appearance363.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = Appearance363
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(568, 490)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(32, 50)
        Me.lblNo11.TabIndex = 36
        Me.lblNo11.Text = "⑪"
        '
        'lblNo12
        '
        Appearance364.TextHAlignAsString = "Center"
        Appearance364.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = Appearance364
        Me.lblNo12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(568, 539)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(32, 50)
        Me.lblNo12.TabIndex = 35
        Me.lblNo12.Text = "⑫"
        '
        'lblNo13
        '
        Appearance365.TextHAlignAsString = "Center"
        Appearance365.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = Appearance365
        Me.lblNo13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(568, 588)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(32, 50)
        Me.lblNo13.TabIndex = 34
        Me.lblNo13.Text = "⑬"
        '
        'lblNo14
        '
        Appearance366.TextHAlignAsString = "Center"
        Appearance366.TextVAlignAsString = "Middle"
        Me.lblNo14.Appearance = Appearance366
        Me.lblNo14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(568, 637)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(32, 50)
        Me.lblNo14.TabIndex = 33
        Me.lblNo14.Text = "⑭"
        '
        'lblNo4
        '
        Appearance367.TextHAlignAsString = "Center"
        Appearance367.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance367
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(568, 147)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(32, 50)
        Me.lblNo4.TabIndex = 32
        Me.lblNo4.Text = "④"
        '
        'lblNo5
        '
        Appearance368.TextHAlignAsString = "Center"
        Appearance368.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance368
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(568, 196)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(32, 50)
        Me.lblNo5.TabIndex = 31
        Me.lblNo5.Text = "⑤"
        '
        'lblNo6
        '
        Appearance369.TextHAlignAsString = "Center"
        Appearance369.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = Appearance369
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(568, 245)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(32, 50)
        Me.lblNo6.TabIndex = 30
        Me.lblNo6.Text = "⑥"
        '
        'lblNo7
        '
        Appearance370.TextHAlignAsString = "Center"
        Appearance370.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance370
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(568, 294)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(32, 50)
        Me.lblNo7.TabIndex = 29
        Me.lblNo7.Text = "⑦"
        '
        'lblNo8
        '
        Appearance371.TextHAlignAsString = "Center"
        Appearance371.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance371
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(568, 343)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(32, 50)
        Me.lblNo8.TabIndex = 28
        Me.lblNo8.Text = "⑧"
        '
        'lblNo2
        '
        Appearance372.TextHAlignAsString = "Center"
        Appearance372.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = Appearance372
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(568, 49)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(32, 50)
        Me.lblNo2.TabIndex = 27
        Me.lblNo2.Text = "②"
        '
        'lblNo3
        '
        Appearance373.TextHAlignAsString = "Center"
        Appearance373.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance373
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(568, 98)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(32, 50)
        Me.lblNo3.TabIndex = 26
        Me.lblNo3.Text = "③"
        '
        'lblNo1
        '
        Appearance374.TextHAlignAsString = "Center"
        Appearance374.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = Appearance374
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(568, -1)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(32, 51)
        Me.lblNo1.TabIndex = 25
        Me.lblNo1.Text = "①"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine4.Location = New System.Drawing.Point(29, 784)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(540, 152)
        Me.JalnorexLine4.TabIndex = 24
        Me.JalnorexLine4.TabStop = False
        '
        'lblKazeigaku
        '
        Appearance375.TextHAlignAsString = "Center"
        Appearance375.TextVAlignAsString = "Middle"
        Me.lblKazeigaku.Appearance = Appearance375
        Me.lblKazeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblKazeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeigaku.Location = New System.Drawing.Point(0, 784)
        Me.lblKazeigaku.Name = "lblKazeigaku"
        Me.lblKazeigaku.Size = New System.Drawing.Size(30, 152)
        Me.lblKazeigaku.TabIndex = 23
        Me.lblKazeigaku.Text = "課税標準額の計算"
        '
        'lblTotal16
        '
        Appearance376.TextHAlignAsString = "Center"
        Appearance376.TextVAlignAsString = "Middle"
        Me.lblTotal16.Appearance = Appearance376
        Me.lblTotal16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblTotal16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal16.JustifyFull = True
        Me.lblTotal16.JustifyPaddingLeft = 50
        Me.lblTotal16.JustifyPaddingRight = 50
        Me.lblTotal16.Location = New System.Drawing.Point(0, 735)
        Me.lblTotal16.Name = "lblTotal16"
        Me.lblTotal16.Size = New System.Drawing.Size(569, 50)
        Me.lblTotal16.TabIndex = 22
        Me.lblTotal16.Text = "課税売上高の合計額（③＋⑥＋⑨＋⑫＋⑮）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.LineBottom
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 588)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine3.TabIndex = 21
        Me.JalnorexLine3.TabStop = False
        '
        'lblMeisai15
        '
        Appearance377.TextHAlignAsString = "Center"
        Appearance377.TextVAlignAsString = "Middle"
        Me.lblMeisai15.Appearance = Appearance377
        Me.lblMeisai15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblMeisai15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai15.JustifyFull = True
        Me.lblMeisai15.JustifyPaddingLeft = 10
        Me.lblMeisai15.JustifyPaddingRight = 10
        Me.lblMeisai15.Location = New System.Drawing.Point(58, 686)
        Me.lblMeisai15.Name = "lblMeisai15"
        Me.lblMeisai15.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai15.TabIndex = 20
        Me.lblMeisai15.Text = "差引課税売上高（⑬－⑭）"
        '
        'lblMeisai14
        '
        Appearance378.TextHAlignAsString = "Center"
        Appearance378.TextVAlignAsString = "Middle"
        Me.lblMeisai14.Appearance = Appearance378
        Me.lblMeisai14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
