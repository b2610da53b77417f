Partial Public Class frmShz8PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lineY6
        '
        Me.lineY6.TabStop = False
        '
        'lineY11
        '
        Me.lineY11.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY11.Location = New System.Drawing.Point(73, 541)
        Me.lineY11.Name = "lineY11"
        Me.lineY11.Size = New System.Drawing.Size(994, 1)
        Me.lineY11.TabIndex = 1777
        Me.lineY11.TabStop = False
        '
        'lineY8
        '
        Me.lineY8.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY8.Location = New System.Drawing.Point(74, 412)
        Me.lineY8.Name = "lineY8"
        Me.lineY8.Size = New System.Drawing.Size(994, 1)
        Me.lineY8.TabIndex = 1777
        Me.lineY8.TabStop = False
        '
        'lineY13
        '
        Me.lineY13.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY13.Location = New System.Drawing.Point(1, 627)
        Me.lineY13.Name = "lineY13"
        Me.lineY13.Size = New System.Drawing.Size(1064, 1)
        Me.lineY13.TabIndex = 63
        Me.lineY13.TabStop = False
        '
        'lineY9
        '
        Me.lineY9.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY9.Location = New System.Drawing.Point(1, 455)
        Me.lineY9.Name = "lineY9"
        Me.lineY9.Size = New System.Drawing.Size(1064, 1)
        Me.lineY9.TabIndex = 63
        Me.lineY9.TabStop = False
        '
        'lineY10
        '
        Me.lineY10.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY10.Location = New System.Drawing.Point(73, 498)
        Me.lineY10.Name = "lineY10"
        Me.lineY10.Size = New System.Drawing.Size(992, 1)
        Me.lineY10.TabIndex = 1778
        Me.lineY10.TabStop = False
        '
        'lineY7
        '
        Me.lineY7.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY7.Location = New System.Drawing.Point(74, 369)
        Me.lineY7.Name = "lineY7"
        Me.lineY7.Size = New System.Drawing.Size(992, 1)
        Me.lineY7.TabIndex = 1778
        Me.lineY7.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(1, 64)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1064, 2)
        Me.JalnorexLine32.TabIndex = 1786
        Me.JalnorexLine32.TabStop = False
        '
        'lineY5
        '
        Me.lineY5.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY5.Location = New System.Drawing.Point(73, 283)
        Me.lineY5.Name = "lineY5"
        Me.lineY5.Size = New System.Drawing.Size(994, 1)
        Me.lineY5.TabIndex = 1777
        Me.lineY5.TabStop = False
        '
        'lineY2
        '
        Me.lineY2.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.lineY2.Location = New System.Drawing.Point(73, 154)
        Me.lineY2.Name = "lineY2"
        Me.lineY2.Size = New System.Drawing.Size(994, 1)
        Me.lineY2.TabIndex = 1777
        Me.lineY2.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine14.Location = New System.Drawing.Point(743, 25)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(322, 1)
        Me.JalnorexLine14.TabIndex = 1784
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Bold8
        Me.JalnorexLine7.Location = New System.Drawing.Point(743, 25)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 602)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Bold8
        Me.JalnorexLine8.Location = New System.Drawing.Point(904, 26)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 602)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine34.Location = New System.Drawing.Point(903, 455)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(160, 43)
        Me.JalnorexLine34.TabIndex = 1785
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine28.Location = New System.Drawing.Point(904, 326)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(160, 43)
        Me.JalnorexLine28.TabIndex = 1785
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine20.Location = New System.Drawing.Point(905, 197)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(160, 43)
        Me.JalnorexLine20.TabIndex = 1785
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine33.Location = New System.Drawing.Point(743, 455)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(163, 43)
        Me.JalnorexLine33.TabIndex = 1785
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine27.Location = New System.Drawing.Point(741, 326)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(163, 43)
        Me.JalnorexLine27.TabIndex = 1785
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine21.Location = New System.Drawing.Point(742, 197)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(163, 43)
        Me.JalnorexLine21.TabIndex = 1785
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine30.Location = New System.Drawing.Point(742, 498)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine30.TabIndex = 1785
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine26.Location = New System.Drawing.Point(741, 369)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine26.TabIndex = 1785
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine19.Location = New System.Drawing.Point(741, 240)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine19.TabIndex = 1785
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine17.Location = New System.Drawing.Point(743, 111)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine17.TabIndex = 1785
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine29.Location = New System.Drawing.Point(903, 498)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine29.TabIndex = 1785
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine25.Location = New System.Drawing.Point(901, 369)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine25.TabIndex = 1785
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine15.Location = New System.Drawing.Point(742, 78)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(162, 33)
        Me.JalnorexLine15.TabIndex = 1785
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine18.Location = New System.Drawing.Point(902, 240)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine18.TabIndex = 1785
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine16.Location = New System.Drawing.Point(902, 111)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(162, 43)
        Me.JalnorexLine16.TabIndex = 1785
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.BtmLeftTopRight
        Me.JalnorexLine31.Location = New System.Drawing.Point(903, 78)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(162, 33)
        Me.JalnorexLine31.TabIndex = 1785
        Me.JalnorexLine31.TabStop = False
        '
        'lblHeaderKingakuC3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHeaderKingakuC3.Appearance = Appearance4
        Me.lblHeaderKingakuC3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingakuC3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuC3.Location = New System.Drawing.Point(1041, 45)
        Me.lblHeaderKingakuC3.Name = "lblHeaderKingakuC3"
        Me.lblHeaderKingakuC3.Size = New System.Drawing.Size(23, 20)
        Me.lblHeaderKingakuC3.TabIndex = 1783
        Me.lblHeaderKingakuC3.Text = "Ｃ"
        '
        'lblHeaderKingakuB3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHeaderKingakuB3.Appearance = Appearance3
        Me.lblHeaderKingakuB3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingakuB3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuB3.Location = New System.Drawing.Point(879, 44)
        Me.lblHeaderKingakuB3.Name = "lblHeaderKingakuB3"
        Me.lblHeaderKingakuB3.Size = New System.Drawing.Size(23, 20)
        Me.lblHeaderKingakuB3.TabIndex = 1783
        Me.lblHeaderKingakuB3.Text = "Ｂ"
        '
        'lblHeaderKingakuA
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHeaderKingakuA.Appearance = Appearance2
        Me.lblHeaderKingakuA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingakuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuA.Location = New System.Drawing.Point(718, 44)
        Me.lblHeaderKingakuA.Name = "lblHeaderKingakuA"
        Me.lblHeaderKingakuA.Size = New System.Drawing.Size(23, 20)
        Me.lblHeaderKingakuA.TabIndex = 1783
        Me.lblHeaderKingakuA.Text = "Ａ"
        '
        'lblHeaderKingaku
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku.Appearance = Appearance1
        Me.lblHeaderKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku.JustifyFull = True
        Me.lblHeaderKingaku.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku.JustifyPaddingRight = 40
        Me.lblHeaderKingaku.Location = New System.Drawing.Point(583, 3)
        Me.lblHeaderKingaku.Name = "lblHeaderKingaku"
        Me.lblHeaderKingaku.Size = New System.Drawing.Size(159, 62)
        Me.lblHeaderKingaku.TabIndex = 1
        Me.lblHeaderKingaku.Text = "金額"
        '
        'lblKazeiShiireKingaku5x2
        '
        Appearance25.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku5x2.Appearance = Appearance25
        Me.lblKazeiShiireKingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku5x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku5x2.JustifyFull = True
        Me.lblKazeiShiireKingaku5x2.Location = New System.Drawing.Point(76, 262)
        Me.lblKazeiShiireKingaku5x2.Name = "lblKazeiShiireKingaku5x2"
        Me.lblKazeiShiireKingaku5x2.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku5x2.TabIndex = 1781
        Me.lblKazeiShiireKingaku5x2.Text = "（課税取引金額計算表(不動産所得用)の⑭Ｂ欄の金額）"
        '
        'lblKazeiShiireKingaku2x2
        '
        Appearance26.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku2x2.Appearance = Appearance26
        Me.lblKazeiShiireKingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku2x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku2x2.JustifyFull = True
        Me.lblKazeiShiireKingaku2x2.Location = New System.Drawing.Point(76, 133)
        Me.lblKazeiShiireKingaku2x2.Name = "lblKazeiShiireKingaku2x2"
        Me.lblKazeiShiireKingaku2x2.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku2x2.TabIndex = 1781
        Me.lblKazeiShiireKingaku2x2.Text = "（課税取引金額計算表(事業所得用)の③Ｂ欄と○Ｂ欄の金額の合計額）"
        '
        'lblKazeiShiireKingaku4x2
        '
        Appearance27.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku4x2.Appearance = Appearance27
        Me.lblKazeiShiireKingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku4x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku4x2.JustifyFull = True
        Me.lblKazeiShiireKingaku4x2.Location = New System.Drawing.Point(76, 219)
        Me.lblKazeiShiireKingaku4x2.Name = "lblKazeiShiireKingaku4x2"
        Me.lblKazeiShiireKingaku4x2.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku4x2.TabIndex = 1781
        Me.lblKazeiShiireKingaku4x2.Text = "（課税取引金額計算表(不動産所得用)の⑭Ａ欄の金額）"
        '
        'lblKazeiShiireKingaku1x2
        '
        Appearance28.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku1x2.Appearance = Appearance28
        Me.lblKazeiShiireKingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku1x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku1x2.JustifyFull = True
        Me.lblKazeiShiireKingaku1x2.Location = New System.Drawing.Point(74, 88)
        Me.lblKazeiShiireKingaku1x2.Name = "lblKazeiShiireKingaku1x2"
        Me.lblKazeiShiireKingaku1x2.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku1x2.TabIndex = 1781
        Me.lblKazeiShiireKingaku1x2.Text = "（課税取引金額計算表(事業所得用)の③Ａ欄と○Ａ欄の金額の合計額）"
        '
        'lblKazeiShiireKingaku13
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13.Appearance = Appearance29
        Me.lblKazeiShiireKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13.JustifyFull = True
        Me.lblKazeiShiireKingaku13.JustifyPaddingLeft = 50
        Me.lblKazeiShiireKingaku13.JustifyPaddingRight = 50
        Me.lblKazeiShiireKingaku13.Location = New System.Drawing.Point(2, 597)
        Me.lblKazeiShiireKingaku13.Name = "lblKazeiShiireKingaku13"
        Me.lblKazeiShiireKingaku13.Size = New System.Drawing.Size(557, 21)
        Me.lblKazeiShiireKingaku13.TabIndex = 1780
        Me.lblKazeiShiireKingaku13.Text = "課税仕入高の合計額（③＋⑥＋⑨＋⑫）"
        '
        'lblKazeiShiireKingaku12
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku12.Appearance = Appearance30
        Me.lblKazeiShiireKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12.JustifyFull = True
        Me.lblKazeiShiireKingaku12.Location = New System.Drawing.Point(74, 554)
        Me.lblKazeiShiireKingaku12.Name = "lblKazeiShiireKingaku12"
        Me.lblKazeiShiireKingaku12.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku12.TabIndex = 1780
        Me.lblKazeiShiireKingaku12.Text = "差引課税仕入高（⑩－⑪）"
        '
        'lblKazeiShiireKingaku6x2
        '
        Appearance31.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku6x2.Appearance = Appearance31
        Me.lblKazeiShiireKingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku6x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku6x2.JustifyFull = True
        Me.lblKazeiShiireKingaku6x2.Location = New System.Drawing.Point(76, 305)
        Me.lblKazeiShiireKingaku6x2.Name = "lblKazeiShiireKingaku6x2"
        Me.lblKazeiShiireKingaku6x2.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku6x2.TabIndex = 1780
        Me.lblKazeiShiireKingaku6x2.Text = "（課税取引金額計算表(不動産所得用)の⑭Ｃ、⑭Ｄ、⑭Ｅ欄の金額）"
        '
        'lblKazeiShiireKingaku9
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku9.Appearance = Appearance32
        Me.lblKazeiShiireKingaku9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9.JustifyFull = True
        Me.lblKazeiShiireKingaku9.Location = New System.Drawing.Point(74, 425)
        Me.lblKazeiShiireKingaku9.Name = "lblKazeiShiireKingaku9"
        Me.lblKazeiShiireKingaku9.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku9.TabIndex = 1780
        Me.lblKazeiShiireKingaku9.Text = "差引課税仕入高（⑦－⑧）"
        '
        'lblKazeiShiireKingaku11
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku11.Appearance = Appearance33
        Me.lblKazeiShiireKingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11.JustifyFull = True
        Me.lblKazeiShiireKingaku11.Location = New System.Drawing.Point(74, 511)
        Me.lblKazeiShiireKingaku11.Name = "lblKazeiShiireKingaku11"
        Me.lblKazeiShiireKingaku11.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku11.TabIndex = 1780
        Me.lblKazeiShiireKingaku11.Text = "⑩のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku6x1
        '
        Appearance34.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku6x1.Appearance = Appearance34
        Me.lblKazeiShiireKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku6x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku6x1.JustifyFull = True
        Me.lblKazeiShiireKingaku6x1.Location = New System.Drawing.Point(76, 287)
        Me.lblKazeiShiireKingaku6x1.Name = "lblKazeiShiireKingaku6x1"
        Me.lblKazeiShiireKingaku6x1.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku6x1.TabIndex = 1780
        Me.lblKazeiShiireKingaku6x1.Text = "差引課税仕入高（④－⑤）"
        '
        'lblKazeiShiireKingaku8
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku8.Appearance = Appearance35
        Me.lblKazeiShiireKingaku8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8.JustifyFull = True
        Me.lblKazeiShiireKingaku8.Location = New System.Drawing.Point(74, 382)
        Me.lblKazeiShiireKingaku8.Name = "lblKazeiShiireKingaku8"
        Me.lblKazeiShiireKingaku8.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku8.TabIndex = 1780
        Me.lblKazeiShiireKingaku8.Text = "⑦のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku3x2
        '
        Appearance36.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku3x2.Appearance = Appearance36
        Me.lblKazeiShiireKingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku3x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKazeiShiireKingaku3x2.JustifyFull = True
        Me.lblKazeiShiireKingaku3x2.Location = New System.Drawing.Point(76, 176)
        Me.lblKazeiShiireKingaku3x2.Name = "lblKazeiShiireKingaku3x2"
        Me.lblKazeiShiireKingaku3x2.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku3x2.TabIndex = 1780
        Me.lblKazeiShiireKingaku3x2.Text = "（課税取引金額計算表(事業所得用)の③Ｃ､③Ｄ､③Ｅ欄と○Ｃ､○Ｄ､○Ｅ欄の金額の合計額）"
        '
        'lblKazeiShiireKingaku10
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku10.Appearance = Appearance37
        Me.lblKazeiShiireKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku10.JustifyFull = True
        Me.lblKazeiShiireKingaku10.Location = New System.Drawing.Point(74, 468)
        Me.lblKazeiShiireKingaku10.Name = "lblKazeiShiireKingaku10"
        Me.lblKazeiShiireKingaku10.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku10.TabIndex = 1780
        Me.lblKazeiShiireKingaku10.Text = "業務用固定資産等の取得費"
        '
        'lblKazeiShiireKingaku5x1
        '
        Appearance38.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku5x1.Appearance = Appearance38
        Me.lblKazeiShiireKingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku5x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku5x1.JustifyFull = True
        Me.lblKazeiShiireKingaku5x1.Location = New System.Drawing.Point(76, 244)
        Me.lblKazeiShiireKingaku5x1.Name = "lblKazeiShiireKingaku5x1"
        Me.lblKazeiShiireKingaku5x1.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku5x1.TabIndex = 1780
        Me.lblKazeiShiireKingaku5x1.Text = "④のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku7
        '
        Appearance39.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku7.Appearance = Appearance39
        Me.lblKazeiShiireKingaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7.JustifyFull = True
        Me.lblKazeiShiireKingaku7.Location = New System.Drawing.Point(74, 339)
        Me.lblKazeiShiireKingaku7.Name = "lblKazeiShiireKingaku7"
        Me.lblKazeiShiireKingaku7.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku7.TabIndex = 1780
        Me.lblKazeiShiireKingaku7.Text = "損益計算書の仕入金額と経費の金額の合計額"
        '
        'lblKazeiShiireKingaku3x1
        '
        Appearance40.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku3x1.Appearance = Appearance40
        Me.lblKazeiShiireKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku3x1.JustifyFull = True
        Me.lblKazeiShiireKingaku3x1.Location = New System.Drawing.Point(76, 158)
        Me.lblKazeiShiireKingaku3x1.Name = "lblKazeiShiireKingaku3x1"
        Me.lblKazeiShiireKingaku3x1.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku3x1.TabIndex = 1780
        Me.lblKazeiShiireKingaku3x1.Text = "差引課税仕入高（①－②）"
        '
        'lblKazeiShiireKingaku4x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku4x1.Appearance = Appearance5
        Me.lblKazeiShiireKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku4x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku4x1.JustifyFull = True
        Me.lblKazeiShiireKingaku4x1.Location = New System.Drawing.Point(76, 201)
        Me.lblKazeiShiireKingaku4x1.Name = "lblKazeiShiireKingaku4x1"
        Me.lblKazeiShiireKingaku4x1.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku4x1.TabIndex = 1780
        Me.lblKazeiShiireKingaku4x1.Text = "損益計算書の必要経費の合計額"
        '
        'lblKazeiShiireKingaku2x1
        '
        Appearance6.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku2x1.Appearance = Appearance6
        Me.lblKazeiShiireKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku2x1.JustifyFull = True
        Me.lblKazeiShiireKingaku2x1.Location = New System.Drawing.Point(76, 115)
        Me.lblKazeiShiireKingaku2x1.Name = "lblKazeiShiireKingaku2x1"
        Me.lblKazeiShiireKingaku2x1.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku2x1.TabIndex = 1780
        Me.lblKazeiShiireKingaku2x1.Text = "①のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku1x1
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku1x1.Appearance = Appearance7
        Me.lblKazeiShiireKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku1x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku1x1.JustifyFull = True
        Me.lblKazeiShiireKingaku1x1.Location = New System.Drawing.Point(76, 70)
        Me.lblKazeiShiireKingaku1x1.Name = "lblKazeiShiireKingaku1x1"
        Me.lblKazeiShiireKingaku1x1.Size = New System.Drawing.Size(484, 17)
        Me.lblKazeiShiireKingaku1x1.TabIndex = 1780
        Me.lblKazeiShiireKingaku1x1.Text = "損益計算書の仕入金額と経費の金額の合計"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Bold8
        Me.JalnorexLine9.Location = New System.Drawing.Point(73, 66)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 519)
        Me.JalnorexLine9.TabIndex = 1779
        Me.JalnorexLine9.TabStop = False
        '
        'lblShotoku1x4
        '
        Appearance8.TextHAlignAsString = "Center"
        Me.lblShotoku1x4.Appearance = Appearance8
        Me.lblShotoku1x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub
End Class
