Partial Class frmShzV272KazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'lblKazeiShiireKingaku4_1
        '
        Me.lblKazeiShiireKingaku4_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku4_1.TabIndex = 81
        Me.lblKazeiShiireKingaku4_1.Text = "損益計算書の経費の合計額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine30.Location = New System.Drawing.Point(58, 147)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine30.TabIndex = 80
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine29.Location = New System.Drawing.Point(58, 196)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine29.TabIndex = 79
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine28.Location = New System.Drawing.Point(58, 245)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine28.TabIndex = 78
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine27.Location = New System.Drawing.Point(58, 294)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine27.TabIndex = 77
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine26.Location = New System.Drawing.Point(58, 343)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine26.TabIndex = 76
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine25.Location = New System.Drawing.Point(58, 392)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine25.TabIndex = 75
        Me.JalnorexLine25.TabStop = False
        '
        'lblKazeiShiireKingaku3_1
        '
        Appearance53.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku3_1.Appearance = Appearance53
        Me.lblKazeiShiireKingaku3_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku3_1.JustifyFull = True
        Me.lblKazeiShiireKingaku3_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku3_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku3_1.Location = New System.Drawing.Point(54, 105)
        Me.lblKazeiShiireKingaku3_1.Name = "lblKazeiShiireKingaku3_1"
        Me.lblKazeiShiireKingaku3_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku3_1.TabIndex = 5
        Me.lblKazeiShiireKingaku3_1.Text = "差引課税仕入高（①－②）"
        '
        'lblKazeiShiireKingaku1_2
        '
        Appearance49.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku1_2.Appearance = Appearance49
        Me.lblKazeiShiireKingaku1_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku1_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku1_2.JustifyFull = True
        Me.lblKazeiShiireKingaku1_2.Location = New System.Drawing.Point(64, 28)
        Me.lblKazeiShiireKingaku1_2.Name = "lblKazeiShiireKingaku1_2"
        Me.lblKazeiShiireKingaku1_2.Size = New System.Drawing.Size(501, 17)
        Me.lblKazeiShiireKingaku1_2.TabIndex = 70
        Me.lblKazeiShiireKingaku1_2.Text = "（課税取引金額計算表（事業所得用）の③Ａ欄の金額と○Ａ欄の金額の合計額）"
        '
        'lblKazeiShiireKingaku1_1
        '
        Appearance98.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku1_1.Appearance = Appearance98
        Me.lblKazeiShiireKingaku1_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku1_1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku1_1.JustifyFull = True
        Me.lblKazeiShiireKingaku1_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku1_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku1_1.Location = New System.Drawing.Point(54, 7)
        Me.lblKazeiShiireKingaku1_1.Name = "lblKazeiShiireKingaku1_1"
        Me.lblKazeiShiireKingaku1_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku1_1.TabIndex = 3
        Me.lblKazeiShiireKingaku1_1.Text = "損益計算書の仕入金額と経費の金額の合計"
        '
        'lblGyoumu2
        '
        Appearance94.TextHAlignAsString = "Center"
        Me.lblGyoumu2.Appearance = Appearance94
        Me.lblGyoumu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoumu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoumu2.Location = New System.Drawing.Point(28, 610)
        Me.lblGyoumu2.Name = "lblGyoumu2"
        Me.lblGyoumu2.Size = New System.Drawing.Size(19, 123)
        Me.lblGyoumu2.TabIndex = 69
        Me.lblGyoumu2.Text = "に係る課税仕入高"
        '
        'lblGyoumu1
        '
        Appearance32.TextHAlignAsString = "Center"
        Me.lblGyoumu1.Appearance = Appearance32
        Me.lblGyoumu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoumu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoumu1.Location = New System.Drawing.Point(10, 610)
        Me.lblGyoumu1.Name = "lblGyoumu1"
        Me.lblGyoumu1.Size = New System.Drawing.Size(19, 123)
        Me.lblGyoumu1.TabIndex = 68
        Me.lblGyoumu1.Text = "業務用資産の取得"
        '
        'lblShotoku2
        '
        Appearance33.TextHAlignAsString = "Center"
        Me.lblShotoku2.Appearance = Appearance33
        Me.lblShotoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2.Location = New System.Drawing.Point(28, 457)
        Me.lblShotoku2.Name = "lblShotoku2"
        Me.lblShotoku2.Size = New System.Drawing.Size(19, 134)
        Me.lblShotoku2.TabIndex = 67
        Me.lblShotoku2.Text = "課税仕入高"
        '
        'lblShotoku1
        '
        Appearance36.TextHAlignAsString = "Center"
        Me.lblShotoku1.Appearance = Appearance36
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
        Appearance29.TextHAlignAsString = "Center"
        Me.lblFudousan2.Appearance = Appearance29
        Me.lblFudousan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudousan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudousan2.Location = New System.Drawing.Point(28, 309)
        Me.lblFudousan2.Name = "lblFudousan2"
        Me.lblFudousan2.Size = New System.Drawing.Size(19, 123)
        Me.lblFudousan2.TabIndex = 64
        Me.lblFudousan2.Text = "課税仕入高"
        '
        'lblFudousan1
        '
        Appearance38.TextHAlignAsString = "Center"
        Me.lblFudousan1.Appearance = Appearance38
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
        Me.lblKirisute.Location = New System.Drawing.Point(603, 843)
        Me.lblKirisute.Name = "lblKirisute"
        Me.lblKirisute.Size = New System.Drawing.Size(165, 14)
        Me.lblKirisute.TabIndex = 62
        Me.lblKirisute.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine21.Location = New System.Drawing.Point(599, 784)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(177, 201)
        Me.JalnorexLine21.TabIndex = 60
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine20.Location = New System.Drawing.Point(599, 490)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine20.TabIndex = 59
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine19.Location = New System.Drawing.Point(599, 441)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine19.TabIndex = 58
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine18.Location = New System.Drawing.Point(599, 735)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine18.TabIndex = 57
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine17.Location = New System.Drawing.Point(599, 686)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine17.TabIndex = 56
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine16.Location = New System.Drawing.Point(599, 637)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine16.TabIndex = 55
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine15.Location = New System.Drawing.Point(599, 588)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine15.TabIndex = 54
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine14.Location = New System.Drawing.Point(599, 539)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine14.TabIndex = 53
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine13.Location = New System.Drawing.Point(599, 196)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine13.TabIndex = 52
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine12.Location = New System.Drawing.Point(599, 245)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine12.TabIndex = 51
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine11.Location = New System.Drawing.Point(599, 294)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine11.TabIndex = 50
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine10.Location = New System.Drawing.Point(599, 343)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine10.TabIndex = 49
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine9.Location = New System.Drawing.Point(599, 392)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine9.TabIndex = 48
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine8.Location = New System.Drawing.Point(599, 49)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine8.TabIndex = 47
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine7.Location = New System.Drawing.Point(599, 98)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine7.TabIndex = 46
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine6.Location = New System.Drawing.Point(599, 147)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine6.TabIndex = 45
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine5.Location = New System.Drawing.Point(599, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine5.TabIndex = 44
        Me.JalnorexLine5.TabStop = False
        '
        'lblKazeiShiireKingaku17_No
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku17_No.Appearance = Appearance40
        Me.lblKazeiShiireKingaku17_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku17_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku17_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku17_No.Location = New System.Drawing.Point(568, 784)
        Me.lblKazeiShiireKingaku17_No.Name = "lblKazeiShiireKingaku17_No"
        Me.lblKazeiShiireKingaku17_No.Size = New System.Drawing.Size(32, 201)
        Me.lblKazeiShiireKingaku17_No.TabIndex = 41
        Me.lblKazeiShiireKingaku17_No.Text = "⑰"
        '
        'lblKazeiShiireKingaku15_No
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku15_No.Appearance = Appearance41
        Me.lblKazeiShiireKingaku15_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku15_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku15_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku15_No.Location = New System.Drawing.Point(568, 686)
        Me.lblKazeiShiireKingaku15_No.Name = "lblKazeiShiireKingaku15_No"
        Me.lblKazeiShiireKingaku15_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku15_No.TabIndex = 40
        Me.lblKazeiShiireKingaku15_No.Text = "⑮"
        '
        'lblKazeiShiireKingaku16_No
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku16_No.Appearance = Appearance34
        Me.lblKazeiShiireKingaku16_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku16_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku16_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku16_No.Location = New System.Drawing.Point(568, 735)
        Me.lblKazeiShiireKingaku16_No.Name = "lblKazeiShiireKingaku16_No"
        Me.lblKazeiShiireKingaku16_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku16_No.TabIndex = 39
        Me.lblKazeiShiireKingaku16_No.Text = "⑯"
        '
        'lblKazeiShiireKingaku9_No
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku9_No.Appearance = Appearance26
        Me.lblKazeiShiireKingaku9_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku9_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9_No.Location = New System.Drawing.Point(568, 392)
        Me.lblKazeiShiireKingaku9_No.Name = "lblKazeiShiireKingaku9_No"
        Me.lblKazeiShiireKingaku9_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku9_No.TabIndex = 38
        Me.lblKazeiShiireKingaku9_No.Text = "⑨"
        '
        'lblKazeiShiireKingaku10_No
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku10_No.Appearance = Appearance27
        Me.lblKazeiShiireKingaku10_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku10_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku10_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku10_No.Location = New System.Drawing.Point(568, 441)
        Me.lblKazeiShiireKingaku10_No.Name = "lblKazeiShiireKingaku10_No"
        Me.lblKazeiShiireKingaku10_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku10_No.TabIndex = 37
        Me.lblKazeiShiireKingaku10_No.Text = "⑩"
        '
        'lblKazeiShiireKingaku11_No
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku11_No.Appearance = Appearance28
        Me.lblKazeiShiireKingaku11_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku11_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11_No.Location = New System.Drawing.Point(568, 490)
        Me.lblKazeiShiireKingaku11_No.Name = "lblKazeiShiireKingaku11_No"
        Me.lblKazeiShiireKingaku11_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku11_No.TabIndex = 36
        Me.lblKazeiShiireKingaku11_No.Text = "⑪"
        '
        'lblKazeiShiireKingaku12_No
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku12_No.Appearance = Appearance25
        Me.lblKazeiShiireKingaku12_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku12_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12_No.Location = New System.Drawing.Point(568, 539)
        Me.lblKazeiShiireKingaku12_No.Name = "lblKazeiShiireKingaku12_No"
        Me.lblKazeiShiireKingaku12_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku12_No.TabIndex = 35
        Me.lblKazeiShiireKingaku12_No.Text = "⑫"
        '
        'lblKazeiShiireKingaku13_No
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13_No.Appearance = Appearance30
        Me.lblKazeiShiireKingaku13_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku13_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13_No.Location = New System.Drawing.Point(568, 588)
        Me.lblKazeiShiireKingaku13_No.Name = "lblKazeiShiireKingaku13_No"
        Me.lblKazeiShiireKingaku13_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku13_No.TabIndex = 34
        Me.lblKazeiShiireKingaku13_No.Text = "⑬"
        '
        'lblKazeiShiireKingaku14_No
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku14_No.Appearance = Appearance31
        Me.lblKazeiShiireKingaku14_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku14_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14_No.Location = New System.Drawing.Point(568, 637)
        Me.lblKazeiShiireKingaku14_No.Name = "lblKazeiShiireKingaku14_No"
        Me.lblKazeiShiireKingaku14_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku14_No.TabIndex = 33
        Me.lblKazeiShiireKingaku14_No.Text = "⑭"
        '
        'lblKazeiShiireKingaku4_No
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku4_No.Appearance = Appearance48
        Me.lblKazeiShiireKingaku4_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku4_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku4_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku4_No.Location = New System.Drawing.Point(568, 147)
        Me.lblKazeiShiireKingaku4_No.Name = "lblKazeiShiireKingaku4_No"
        Me.lblKazeiShiireKingaku4_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku4_No.TabIndex = 32
        Me.lblKazeiShiireKingaku4_No.Text = "④"
        '
        'lblKazeiShiireKingaku5_No
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku5_No.Appearance = Appearance44
        Me.lblKazeiShiireKingaku5_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku5_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku5_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku5_No.Location = New System.Drawing.Point(568, 196)
        Me.lblKazeiShiireKingaku5_No.Name = "lblKazeiShiireKingaku5_No"
        Me.lblKazeiShiireKingaku5_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku5_No.TabIndex = 31
        Me.lblKazeiShiireKingaku5_No.Text = "⑤"
        '
        'lblKazeiShiireKingaku6_No
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku6_No.Appearance = Appearance45
        Me.lblKazeiShiireKingaku6_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku6_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku6_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku6_No.Location = New System.Drawing.Point(568, 245)
        Me.lblKazeiShiireKingaku6_No.Name = "lblKazeiShiireKingaku6_No"
        Me.lblKazeiShiireKingaku6_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku6_No.TabIndex = 30
        Me.lblKazeiShiireKingaku6_No.Text = "⑥"
        '
        'lblKazeiShiireKingaku7_No
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku7_No.Appearance = Appearance46
        Me.lblKazeiShiireKingaku7_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku7_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7_No.Location = New System.Drawing.Point(568, 294)
        Me.lblKazeiShiireKingaku7_No.Name = "lblKazeiShiireKingaku7_No"
        Me.lblKazeiShiireKingaku7_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku7_No.TabIndex = 29
        Me.lblKazeiShiireKingaku7_No.Text = "⑦"
        '
        'lblKazeiShiireKingaku8_No
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku8_No.Appearance = Appearance47
        Me.lblKazeiShiireKingaku8_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku8_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8_No.Location = New System.Drawing.Point(568, 343)
        Me.lblKazeiShiireKingaku8_No.Name = "lblKazeiShiireKingaku8_No"
        Me.lblKazeiShiireKingaku8_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku8_No.TabIndex = 28
        Me.lblKazeiShiireKingaku8_No.Text = "⑧"
        '
        'lblKazeiShiireKingaku2_No
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku2_No.Appearance = Appearance42
        Me.lblKazeiShiireKingaku2_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku2_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku2_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku2_No.Location = New System.Drawing.Point(568, 49)
        Me.lblKazeiShiireKingaku2_No.Name = "lblKazeiShiireKingaku2_No"
        Me.lblKazeiShiireKingaku2_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku2_No.TabIndex = 27
        Me.lblKazeiShiireKingaku2_No.Text = "②"
        '
        'lblKazeiShiireKingaku3_No
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku3_No.Appearance = Appearance50
        Me.lblKazeiShiireKingaku3_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku3_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku3_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku3_No.Location = New System.Drawing.Point(568, 98)
        Me.lblKazeiShiireKingaku3_No.Name = "lblKazeiShiireKingaku3_No"
        Me.lblKazeiShiireKingaku3_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku3_No.TabIndex = 26
        Me.lblKazeiShiireKingaku3_No.Text = "③"
        '
        'lblKazeiShiireKingaku1_No
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku1_No.Appearance = Appearance52
        Me.lblKazeiShiireKingaku1_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku1_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiireKingaku1_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku1_No.Location = New System.Drawing.Point(568, 0)
        Me.lblKazeiShiireKingaku1_No.Name = "lblKazeiShiireKingaku1_No"
        Me.lblKazeiShiireKingaku1_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiShiireKingaku1_No.TabIndex = 25
        Me.lblKazeiShiireKingaku1_No.Text = "①"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Bottom_GRAY
        Me.JalnorexLine4.Location = New System.Drawing.Point(58, 784)
    End Sub

End Class
