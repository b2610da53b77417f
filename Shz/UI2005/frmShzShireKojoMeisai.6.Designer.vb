Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.Location = New System.Drawing.Point(257, 459)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine47.TabIndex = 77
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(625, 420)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine42.TabIndex = 76
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(441, 420)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine43.TabIndex = 75
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(257, 420)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine44.TabIndex = 74
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(625, 381)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine39.TabIndex = 73
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(441, 381)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine40.TabIndex = 72
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(257, 381)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine41.TabIndex = 71
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine36.Location = New System.Drawing.Point(625, 342)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine36.TabIndex = 70
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(441, 342)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine37.TabIndex = 69
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(257, 342)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine38.TabIndex = 68
        Me.JalnorexLine38.TabStop = False
        '
        'lblNo11
        '
        appearance103.TextHAlignAsString = "Center"
        appearance103.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = appearance103
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(227, 459)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(31, 40)
        Me.lblNo11.TabIndex = 67
        Me.lblNo11.Text = "⑪"
        '
        'lblNo10
        '
        appearance104.TextHAlignAsString = "Center"
        appearance104.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = appearance104
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(227, 420)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(31, 40)
        Me.lblNo10.TabIndex = 66
        Me.lblNo10.Text = "⑩"
        '
        'lblNo9
        '
        appearance105.TextHAlignAsString = "Center"
        appearance105.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = appearance105
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(227, 381)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(31, 40)
        Me.lblNo9.TabIndex = 65
        Me.lblNo9.Text = "⑨"
        '
        'lblNo8
        '
        appearance106.TextHAlignAsString = "Center"
        appearance106.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = appearance106
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(227, 342)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(31, 40)
        Me.lblNo8.TabIndex = 64
        Me.lblNo8.Text = "⑧"
        '
        'lblSyokeiS2
        '
        Me.lblSyokeiS2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyokeiS2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokeiS2.JustifyFull = True
        Me.lblSyokeiS2.Location = New System.Drawing.Point(41, 480)
        Me.lblSyokeiS2.Name = "lblSyokeiS2"
        Me.lblSyokeiS2.Size = New System.Drawing.Size(178, 14)
        Me.lblSyokeiS2.TabIndex = 63
        Me.lblSyokeiS2.Text = "（⑧＋⑨＋⑩）"
        '
        'lblSyokeiS1
        '
        Me.lblSyokeiS1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyokeiS1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokeiS1.JustifyFull = True
        Me.lblSyokeiS1.Location = New System.Drawing.Point(51, 464)
        Me.lblSyokeiS1.Name = "lblSyokeiS1"
        Me.lblSyokeiS1.Size = New System.Drawing.Size(160, 14)
        Me.lblSyokeiS1.TabIndex = 4
        Me.lblSyokeiS1.Text = "小計"
        '
        'lblShutokugaku3
        '
        Me.lblShutokugaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShutokugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokugaku3.JustifyFull = True
        Me.lblShutokugaku3.Location = New System.Drawing.Point(40, 440)
        Me.lblShutokugaku3.Name = "lblShutokugaku3"
        Me.lblShutokugaku3.Size = New System.Drawing.Size(178, 14)
        Me.lblShutokugaku3.TabIndex = 61
        Me.lblShutokugaku3.Text = "取得価額"
        '
        'lblKoteisisan3
        '
        Me.lblKoteisisan3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoteisisan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteisisan3.JustifyFull = True
        Me.lblKoteisisan3.Location = New System.Drawing.Point(40, 424)
        Me.lblKoteisisan3.Name = "lblKoteisisan3"
        Me.lblKoteisisan3.Size = New System.Drawing.Size(178, 14)
        Me.lblKoteisisan3.TabIndex = 60
        Me.lblKoteisisan3.Text = "固定資産等の"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(31, 420)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine35.TabIndex = 59
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(31, 459)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine34.TabIndex = 58
        Me.JalnorexLine34.TabStop = False
        '
        'lblHitsuyoKeihi3
        '
        appearance107.TextHAlignAsString = "Center"
        appearance107.TextVAlignAsString = "Middle"
        Me.lblHitsuyoKeihi3.Appearance = appearance107
        Me.lblHitsuyoKeihi3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHitsuyoKeihi3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHitsuyoKeihi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoKeihi3.JustifyFull = True
        Me.lblHitsuyoKeihi3.JustifyPaddingLeft = 10
        Me.lblHitsuyoKeihi3.JustifyPaddingRight = 10
        Me.lblHitsuyoKeihi3.Location = New System.Drawing.Point(31, 381)
        Me.lblHitsuyoKeihi3.Name = "lblHitsuyoKeihi3"
        Me.lblHitsuyoKeihi3.Size = New System.Drawing.Size(197, 40)
        Me.lblHitsuyoKeihi3.TabIndex = 57
        Me.lblHitsuyoKeihi3.Text = "必要経費"
        '
        'lblSiireKingaku2
        '
        appearance108.TextHAlignAsString = "Center"
        appearance108.TextVAlignAsString = "Middle"
        Me.lblSiireKingaku2.Appearance = appearance108
        Me.lblSiireKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiireKingaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSiireKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiireKingaku2.JustifyFull = True
        Me.lblSiireKingaku2.JustifyPaddingLeft = 10
        Me.lblSiireKingaku2.JustifyPaddingRight = 10
        Me.lblSiireKingaku2.Location = New System.Drawing.Point(31, 342)
        Me.lblSiireKingaku2.Name = "lblSiireKingaku2"
        Me.lblSiireKingaku2.Size = New System.Drawing.Size(197, 40)
        Me.lblSiireKingaku2.TabIndex = 3
        Me.lblSiireKingaku2.Text = "仕入金額"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(1, 338)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(809, 5)
        Me.JalnorexLine33.TabIndex = 54
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(625, 302)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(185, 42)
        Me.JalnorexLine32.TabIndex = 53
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(441, 302)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(185, 42)
        Me.JalnorexLine31.TabIndex = 52
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(257, 302)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(185, 42)
        Me.JalnorexLine30.TabIndex = 51
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(625, 263)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine29.TabIndex = 50
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(441, 263)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine28.TabIndex = 49
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(257, 263)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine27.TabIndex = 48
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(625, 224)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine26.TabIndex = 47
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(441, 224)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine25.TabIndex = 46
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(257, 224)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine24.TabIndex = 4
        Me.JalnorexLine24.TabStop = False
        '
        'lblSyokeiF2
        '
        Me.lblSyokeiF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyokeiF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokeiF2.JustifyFull = True
        Me.lblSyokeiF2.JustifyPaddingLeft = 10
        Me.lblSyokeiF2.JustifyPaddingRight = 10
        Me.lblSyokeiF2.Location = New System.Drawing.Point(41, 322)
        Me.lblSyokeiF2.Name = "lblSyokeiF2"
        Me.lblSyokeiF2.Size = New System.Drawing.Size(178, 14)
        Me.lblSyokeiF2.TabIndex = 44
        Me.lblSyokeiF2.Text = "（⑤＋⑥）"
        '
        'lblSyokeiF1
        '
        Me.lblSyokeiF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyokeiF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokeiF1.JustifyFull = True
        Me.lblSyokeiF1.Location = New System.Drawing.Point(51, 307)
        Me.lblSyokeiF1.Name = "lblSyokeiF1"
        Me.lblSyokeiF1.Size = New System.Drawing.Size(160, 14)
        Me.lblSyokeiF1.TabIndex = 43
        Me.lblSyokeiF1.Text = "小計"
        '
        'lblShutokugaku2
        '
        Me.lblShutokugaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShutokugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokugaku2.JustifyFull = True
        Me.lblShutokugaku2.Location = New System.Drawing.Point(40, 284)
        Me.lblShutokugaku2.Name = "lblShutokugaku2"
        Me.lblShutokugaku2.Size = New System.Drawing.Size(178, 14)
        Me.lblShutokugaku2.TabIndex = 42
        Me.lblShutokugaku2.Text = "取得価額"
        '
        'lblKoteisisan2
        '
        Me.lblKoteisisan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoteisisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteisisan2.JustifyFull = True
        Me.lblKoteisisan2.Location = New System.Drawing.Point(40, 267)
        Me.lblKoteisisan2.Name = "lblKoteisisan2"
        Me.lblKoteisisan2.Size = New System.Drawing.Size(178, 14)
        Me.lblKoteisisan2.TabIndex = 41
        Me.lblKoteisisan2.Text = "固定資産等の"
        '
        'lblNo7
        '
        appearance109.TextHAlignAsString = "Center"
        appearance109.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = appearance109
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(227, 302)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(31, 42)
        Me.lblNo7.TabIndex = 40
        Me.lblNo7.Text = "⑦"
        '
        'lblNo6
        '
        appearance110.TextHAlignAsString = "Center"
        appearance110.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = appearance110
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(227, 263)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(31, 40)
        Me.lblNo6.TabIndex = 39
        Me.lblNo6.Text = "⑥"
        '
        'lblNo5
        '
        appearance111.TextHAlignAsString = "Center"
        appearance111.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = appearance111
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(227, 224)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(31, 40)
        Me.lblNo5.TabIndex = 38
        Me.lblNo5.Text = "⑤"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(31, 303)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine23.TabIndex = 37
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(31, 263)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine22.TabIndex = 36
        Me.JalnorexLine22.TabStop = False
        '
        'lblHitsuyoKeihi2
        '
        appearance112.TextHAlignAsString = "Center"
        appearance112.TextVAlignAsString = "Middle"
        Me.lblHitsuyoKeihi2.Appearance = appearance112
        Me.lblHitsuyoKeihi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHitsuyoKeihi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHitsuyoKeihi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoKeihi2.JustifyFull = True
        Me.lblHitsuyoKeihi2.JustifyPaddingLeft = 10
        Me.lblHitsuyoKeihi2.JustifyPaddingRight = 10
        Me.lblHitsuyoKeihi2.Location = New System.Drawing.Point(31, 224)
        Me.lblHitsuyoKeihi2.Name = "lblHitsuyoKeihi2"
        Me.lblHitsuyoKeihi2.Size = New System.Drawing.Size(197, 40)
        Me.lblHitsuyoKeihi2.TabIndex = 35
        Me.lblHitsuyoKeihi2.Text = "必要経費"
        '
        'lblFudosanShotoku
        '
        appearance113.TextHAlignAsString = "Center"
        appearance113.TextVAlignAsString = "Middle"
        Me.lblFudosanShotoku.Appearance = appearance113
        Me.lblFudosanShotoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku.Location = New System.Drawing.Point(0, 225)
        Me.lblFudosanShotoku.Name = "lblFudosanShotoku"
        Me.lblFudosanShotoku.Size = New System.Drawing.Size(32, 118)
        Me.lblFudosanShotoku.TabIndex = 33
        Me.lblFudosanShotoku.Text = "不動産所得"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(625, 180)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(185, 52)
        Me.JalnorexLine20.TabIndex = 32
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(441, 180)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(185, 52)
        Me.JalnorexLine19.TabIndex = 31
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(257, 180)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(185, 52)
        Me.JalnorexLine18.TabIndex = 30
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(625, 141)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine17.TabIndex = 29
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(441, 141)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine16.TabIndex = 28
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(257, 141)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine15.TabIndex = 27
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(625, 102)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine14.TabIndex = 26
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(441, 102)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine13.TabIndex = 25
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(257, 102)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine12.TabIndex = 24
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(625, 63)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine11.TabIndex = 23
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(441, 63)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine10.TabIndex = 22
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.RightVertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(257, 63)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine9.TabIndex = 21
        Me.JalnorexLine9.TabStop = False
        '
        'lblKazeiSirefakaKeisan
        '
        Me.lblKazeiSirefakaKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiSirefakaKeisan.Location = New System.Drawing.Point(2, 4)
        Me.lblKazeiSirefakaKeisan.Name = "lblKazeiSirefakaKeisan"
        Me.lblKazeiSirefakaKeisan.Size = New System.Drawing.Size(166, 16)
        Me.lblKazeiSirefakaKeisan.TabIndex = 16
        Me.lblKazeiSirefakaKeisan.Text = "１　課税仕入高の計算"
        '
        'lblNo4
        '
        appearance114.TextHAlignAsString = "Center"
        appearance114.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = appearance114
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(227, 180)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(31, 52)
        Me.lblNo4.TabIndex = 15
        Me.lblNo4.Text = "④"
        '
        'lblNo3
        '
        appearance115.TextHAlignAsString = "Center"
        appearance115.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = appearance115
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(227, 141)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(31, 40)
        Me.lblNo3.TabIndex = 14
        Me.lblNo3.Text = "③"
        '
        'lblNo2
        '
        appearance116.TextHAlignAsString = "Center"
        appearance116.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = appearance116
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(227, 102)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(31, 40)
        Me.lblNo2.TabIndex = 13
        Me.lblNo2.Text = "②"
        '
        'lblNo1
        '
        appearance117.TextHAlignAsString = "Center"
        appearance117.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = appearance117
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(227, 63)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(31, 40)
        Me.lblNo1.TabIndex = 12
        Me.lblNo1.Text = "①"
        '
        'lblSyokeiJ2
        '
        Me.lblSyokeiJ2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
