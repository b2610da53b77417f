Partial Class frmShzVR030Fuhyo22
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblFhyo2_2Kingaku24No2
        '
        Me.lblFhyo2_2Kingaku24No2.Location = New System.Drawing.Point(351, 1000)
        Me.lblFhyo2_2Kingaku24No2.Name = "lblFhyo2_2Kingaku24No2"
        Me.lblFhyo2_2Kingaku24No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku24No2.TabIndex = 933
        Me.lblFhyo2_2Kingaku24No2.TabStop = False
        Me.lblFhyo2_2Kingaku24No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(34, 985)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine35.TabIndex = 896
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine67.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine67.TabIndex = 941
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 0)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        '
        'lblFhyo2_2Kingaku25x2
        '
        Appearance123.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku25x2.Appearance = Appearance123
        Me.lblFhyo2_2Kingaku25x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x2.JustifyFull = True
        Me.lblFhyo2_2Kingaku25x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku25x2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku25x2.Location = New System.Drawing.Point(29, 1051)
        Me.lblFhyo2_2Kingaku25x2.Name = "lblFhyo2_2Kingaku25x2"
        Me.lblFhyo2_2Kingaku25x2.Size = New System.Drawing.Size(18, 18)
        Me.lblFhyo2_2Kingaku25x2.TabIndex = 985
        Me.lblFhyo2_2Kingaku25x2.Text = "〔"
        '
        'lblFhyo2_2Kingaku25x6x2
        '
        Me.lblFhyo2_2Kingaku25x6x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku25x6x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku25x6x2.IsEllipse = True
        Me.lblFhyo2_2Kingaku25x6x2.Location = New System.Drawing.Point(183, 1051)
        Me.lblFhyo2_2Kingaku25x6x2.Name = "lblFhyo2_2Kingaku25x6x2"
        Me.lblFhyo2_2Kingaku25x6x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku25x6x2.TabIndex = 977
        Me.lblFhyo2_2Kingaku25x6x2.TabStop = False
        Me.lblFhyo2_2Kingaku25x6x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku25x6x1
        '
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku25x6x1.Appearance = Appearance122
        Me.lblFhyo2_2Kingaku25x6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x6x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x6x1.Location = New System.Drawing.Point(180, 1047)
        Me.lblFhyo2_2Kingaku25x6x1.Name = "lblFhyo2_2Kingaku25x6x1"
        Me.lblFhyo2_2Kingaku25x6x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku25x6x1.TabIndex = 976
        Me.lblFhyo2_2Kingaku25x6x1.Text = "21"
        '
        'lblFhyo2_2Kingaku25x5
        '
        Appearance121.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku25x5.Appearance = Appearance121
        Me.lblFhyo2_2Kingaku25x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x5.JustifyFull = True
        Me.lblFhyo2_2Kingaku25x5.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku25x5.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku25x5.Location = New System.Drawing.Point(165, 1051)
        Me.lblFhyo2_2Kingaku25x5.Name = "lblFhyo2_2Kingaku25x5"
        Me.lblFhyo2_2Kingaku25x5.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_2Kingaku25x5.TabIndex = 984
        Me.lblFhyo2_2Kingaku25x5.Text = "±"
        '
        'lblFhyo2_2Kingaku25x3
        '
        Appearance120.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku25x3.Appearance = Appearance120
        Me.lblFhyo2_2Kingaku25x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x3.JustifyFull = True
        Me.lblFhyo2_2Kingaku25x3.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku25x3.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku25x3.Location = New System.Drawing.Point(257, 1051)
        Me.lblFhyo2_2Kingaku25x3.Name = "lblFhyo2_2Kingaku25x3"
        Me.lblFhyo2_2Kingaku25x3.Size = New System.Drawing.Size(91, 18)
        Me.lblFhyo2_2Kingaku25x3.TabIndex = 975
        Me.lblFhyo2_2Kingaku25x3.Text = "〕がマイナスの時"
        '
        'lblFhyo2_2Kingaku25x8x2
        '
        Me.lblFhyo2_2Kingaku25x8x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku25x8x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku25x8x2.IsEllipse = True
        Me.lblFhyo2_2Kingaku25x8x2.Location = New System.Drawing.Point(215, 1051)
        Me.lblFhyo2_2Kingaku25x8x2.Name = "lblFhyo2_2Kingaku25x8x2"
        Me.lblFhyo2_2Kingaku25x8x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku25x8x2.TabIndex = 983
        Me.lblFhyo2_2Kingaku25x8x2.TabStop = False
        Me.lblFhyo2_2Kingaku25x8x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku25x8x1
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku25x8x1.Appearance = Appearance119
        Me.lblFhyo2_2Kingaku25x8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x8x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x8x1.Location = New System.Drawing.Point(212, 1047)
        Me.lblFhyo2_2Kingaku25x8x1.Name = "lblFhyo2_2Kingaku25x8x1"
        Me.lblFhyo2_2Kingaku25x8x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku25x8x1.TabIndex = 982
        Me.lblFhyo2_2Kingaku25x8x1.Text = "22"
        '
        'lblFhyo2_2Kingaku25x7
        '
        Appearance118.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku25x7.Appearance = Appearance118
        Me.lblFhyo2_2Kingaku25x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x7.JustifyFull = True
        Me.lblFhyo2_2Kingaku25x7.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku25x7.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku25x7.Location = New System.Drawing.Point(196, 1051)
        Me.lblFhyo2_2Kingaku25x7.Name = "lblFhyo2_2Kingaku25x7"
        Me.lblFhyo2_2Kingaku25x7.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_2Kingaku25x7.TabIndex = 981
        Me.lblFhyo2_2Kingaku25x7.Text = "±"
        '
        'lblFhyo2_2Kingaku25x10x2
        '
        Me.lblFhyo2_2Kingaku25x10x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku25x10x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku25x10x2.IsEllipse = True
        Me.lblFhyo2_2Kingaku25x10x2.Location = New System.Drawing.Point(244, 1051)
        Me.lblFhyo2_2Kingaku25x10x2.Name = "lblFhyo2_2Kingaku25x10x2"
        Me.lblFhyo2_2Kingaku25x10x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku25x10x2.TabIndex = 980
        Me.lblFhyo2_2Kingaku25x10x2.TabStop = False
        Me.lblFhyo2_2Kingaku25x10x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku25x10x1
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku25x10x1.Appearance = Appearance117
        Me.lblFhyo2_2Kingaku25x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x10x1.Location = New System.Drawing.Point(241, 1047)
        Me.lblFhyo2_2Kingaku25x10x1.Name = "lblFhyo2_2Kingaku25x10x1"
        Me.lblFhyo2_2Kingaku25x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku25x10x1.TabIndex = 979
        Me.lblFhyo2_2Kingaku25x10x1.Text = "23"
        '
        'lblFhyo2_2Kingaku25x9
        '
        Appearance146.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku25x9.Appearance = Appearance146
        Me.lblFhyo2_2Kingaku25x9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x9.JustifyFull = True
        Me.lblFhyo2_2Kingaku25x9.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku25x9.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku25x9.Location = New System.Drawing.Point(227, 1051)
        Me.lblFhyo2_2Kingaku25x9.Name = "lblFhyo2_2Kingaku25x9"
        Me.lblFhyo2_2Kingaku25x9.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_2Kingaku25x9.TabIndex = 978
        Me.lblFhyo2_2Kingaku25x9.Text = "＋"
        '
        'lblFhyo2_2Kingaku25x4
        '
        Appearance145.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku25x4.Appearance = Appearance145
        Me.lblFhyo2_2Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25x4.JustifyFull = True
        Me.lblFhyo2_2Kingaku25x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku25x4.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku25x4.Location = New System.Drawing.Point(36, 1051)
        Me.lblFhyo2_2Kingaku25x4.Name = "lblFhyo2_2Kingaku25x4"
        Me.lblFhyo2_2Kingaku25x4.Size = New System.Drawing.Size(140, 20)
        Me.lblFhyo2_2Kingaku25x4.TabIndex = 974
        Me.lblFhyo2_2Kingaku25x4.Text = "（⑯、⑲又は⑳の金額）"
        '
        'lblFhyo2_2Kingaku24No1
        '
        Appearance144.TextHAlignAsString = "Center"
        Appearance144.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku24No1.Appearance = Appearance144
        Me.lblFhyo2_2Kingaku24No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24No1.Location = New System.Drawing.Point(348, 986)
        Me.lblFhyo2_2Kingaku24No1.Name = "lblFhyo2_2Kingaku24No1"
        Me.lblFhyo2_2Kingaku24No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku24No1.TabIndex = 112
        Me.lblFhyo2_2Kingaku24No1.Text = "24"
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine66.Location = New System.Drawing.Point(34, 1026)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine66.TabIndex = 940
        Me.JalnorexLine66.TabStop = False
        '
        'lblFhyo2_2Kingaku24x2
        '
        Appearance143.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x2.Appearance = Appearance143
        Me.lblFhyo2_2Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x2.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x2.Location = New System.Drawing.Point(29, 1011)
        Me.lblFhyo2_2Kingaku24x2.Name = "lblFhyo2_2Kingaku24x2"
        Me.lblFhyo2_2Kingaku24x2.Size = New System.Drawing.Size(18, 18)
        Me.lblFhyo2_2Kingaku24x2.TabIndex = 973
        Me.lblFhyo2_2Kingaku24x2.Text = "〔"
        '
        'lblFhyo2_2Kingaku24x6x2
        '
        Me.lblFhyo2_2Kingaku24x6x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku24x6x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku24x6x2.IsEllipse = True
        Me.lblFhyo2_2Kingaku24x6x2.Location = New System.Drawing.Point(183, 1011)
        Me.lblFhyo2_2Kingaku24x6x2.Name = "lblFhyo2_2Kingaku24x6x2"
        Me.lblFhyo2_2Kingaku24x6x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku24x6x2.TabIndex = 965
        Me.lblFhyo2_2Kingaku24x6x2.TabStop = False
        Me.lblFhyo2_2Kingaku24x6x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku24x6x1
        '
        Appearance142.TextHAlignAsString = "Center"
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku24x6x1.Appearance = Appearance142
        Me.lblFhyo2_2Kingaku24x6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x6x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x6x1.Location = New System.Drawing.Point(180, 1007)
        Me.lblFhyo2_2Kingaku24x6x1.Name = "lblFhyo2_2Kingaku24x6x1"
        Me.lblFhyo2_2Kingaku24x6x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku24x6x1.TabIndex = 964
        Me.lblFhyo2_2Kingaku24x6x1.Text = "21"
        '
        'lblFhyo2_2Kingaku24x3
        '
        Appearance141.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x3.Appearance = Appearance141
        Me.lblFhyo2_2Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x3.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x3.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x3.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x3.Location = New System.Drawing.Point(257, 1011)
        Me.lblFhyo2_2Kingaku24x3.Name = "lblFhyo2_2Kingaku24x3"
        Me.lblFhyo2_2Kingaku24x3.Size = New System.Drawing.Size(91, 18)
        Me.lblFhyo2_2Kingaku24x3.TabIndex = 963
        Me.lblFhyo2_2Kingaku24x3.Text = "〕がプラスの時"
        '
        'lblFhyo2_2Kingaku24x10x2
        '
        Me.lblFhyo2_2Kingaku24x10x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku24x10x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku24x10x2.IsEllipse = True
        Me.lblFhyo2_2Kingaku24x10x2.Location = New System.Drawing.Point(244, 1011)
        Me.lblFhyo2_2Kingaku24x10x2.Name = "lblFhyo2_2Kingaku24x10x2"
        Me.lblFhyo2_2Kingaku24x10x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku24x10x2.TabIndex = 971
        Me.lblFhyo2_2Kingaku24x10x2.TabStop = False
        Me.lblFhyo2_2Kingaku24x10x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku24x8x2
        '
        Me.lblFhyo2_2Kingaku24x8x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku24x8x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku24x8x2.IsEllipse = True
        Me.lblFhyo2_2Kingaku24x8x2.Location = New System.Drawing.Point(215, 1011)
        Me.lblFhyo2_2Kingaku24x8x2.Name = "lblFhyo2_2Kingaku24x8x2"
        Me.lblFhyo2_2Kingaku24x8x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku24x8x2.TabIndex = 972
        Me.lblFhyo2_2Kingaku24x8x2.TabStop = False
        Me.lblFhyo2_2Kingaku24x8x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku24x10x1
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku24x10x1.Appearance = Appearance140
        Me.lblFhyo2_2Kingaku24x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x10x1.Location = New System.Drawing.Point(241, 1007)
        Me.lblFhyo2_2Kingaku24x10x1.Name = "lblFhyo2_2Kingaku24x10x1"
        Me.lblFhyo2_2Kingaku24x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku24x10x1.TabIndex = 969
        Me.lblFhyo2_2Kingaku24x10x1.Text = "23"
        '
        'lblFhyo2_2Kingaku24x8x1
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku24x8x1.Appearance = Appearance139
        Me.lblFhyo2_2Kingaku24x8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x8x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x8x1.Location = New System.Drawing.Point(212, 1007)
        Me.lblFhyo2_2Kingaku24x8x1.Name = "lblFhyo2_2Kingaku24x8x1"
        Me.lblFhyo2_2Kingaku24x8x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku24x8x1.TabIndex = 970
        Me.lblFhyo2_2Kingaku24x8x1.Text = "22"
        '
        'lblFhyo2_2Kingaku24x9
        '
        Appearance138.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x9.Appearance = Appearance138
        Me.lblFhyo2_2Kingaku24x9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x9.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x9.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x9.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x9.Location = New System.Drawing.Point(227, 1011)
        Me.lblFhyo2_2Kingaku24x9.Name = "lblFhyo2_2Kingaku24x9"
        Me.lblFhyo2_2Kingaku24x9.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_2Kingaku24x9.TabIndex = 966
        Me.lblFhyo2_2Kingaku24x9.Text = "＋"
        '
        'lblFhyo2_2Kingaku24x5
        '
        Appearance137.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x5.Appearance = Appearance137
        Me.lblFhyo2_2Kingaku24x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x5.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x5.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x5.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x5.Location = New System.Drawing.Point(165, 1011)
        Me.lblFhyo2_2Kingaku24x5.Name = "lblFhyo2_2Kingaku24x5"
        Me.lblFhyo2_2Kingaku24x5.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_2Kingaku24x5.TabIndex = 967
        Me.lblFhyo2_2Kingaku24x5.Text = "±"
        '
        'lblFhyo2_2Kingaku24x7
        '
        Appearance136.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x7.Appearance = Appearance136
        Me.lblFhyo2_2Kingaku24x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x7.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x7.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x7.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x7.Location = New System.Drawing.Point(196, 1011)
        Me.lblFhyo2_2Kingaku24x7.Name = "lblFhyo2_2Kingaku24x7"
        Me.lblFhyo2_2Kingaku24x7.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_2Kingaku24x7.TabIndex = 968
        Me.lblFhyo2_2Kingaku24x7.Text = "±"
        '
        'lblFhyo2_2Kingaku24x4
        '
        Appearance135.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x4.Appearance = Appearance135
        Me.lblFhyo2_2Kingaku24x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x4.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x4.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x4.Location = New System.Drawing.Point(36, 1011)
        Me.lblFhyo2_2Kingaku24x4.Name = "lblFhyo2_2Kingaku24x4"
        Me.lblFhyo2_2Kingaku24x4.Size = New System.Drawing.Size(140, 20)
        Me.lblFhyo2_2Kingaku24x4.TabIndex = 962
        Me.lblFhyo2_2Kingaku24x4.Text = "（⑯、⑲又は⑳の金額）"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine78.Location = New System.Drawing.Point(34, 944)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine78.TabIndex = 948
        Me.JalnorexLine78.TabStop = False
        '
        'lblFhyo2_2Kingaku21No2
        '
        Me.lblFhyo2_2Kingaku21No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku21No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku21No2.IsEllipse = True
        Me.lblFhyo2_2Kingaku21No2.Location = New System.Drawing.Point(351, 877)
        Me.lblFhyo2_2Kingaku21No2.Name = "lblFhyo2_2Kingaku21No2"
        Me.lblFhyo2_2Kingaku21No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku21No2.TabIndex = 947
        Me.lblFhyo2_2Kingaku21No2.TabStop = False
        Me.lblFhyo2_2Kingaku21No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiUriageRateNo
        '
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRateNo.Appearance = Appearance134
        Me.lblKazeiUriageRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRateNo.Location = New System.Drawing.Point(348, 330)
        Me.lblKazeiUriageRateNo.Name = "lblKazeiUriageRateNo"
        Me.lblKazeiUriageRateNo.Size = New System.Drawing.Size(19, 40)
        Me.lblKazeiUriageRateNo.TabIndex = 946
        Me.lblKazeiUriageRateNo.Text = "⑧"
        '
        'lblFhyo2_2Kingaku12No
        '
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku12No.Appearance = Appearance133
        Me.lblFhyo2_2Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku12No.Location = New System.Drawing.Point(348, 494)
        Me.lblFhyo2_2Kingaku12No.Name = "lblFhyo2_2Kingaku12No"
        Me.lblFhyo2_2Kingaku12No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku12No.TabIndex = 945
        Me.lblFhyo2_2Kingaku12No.Text = "⑫"
        '
        'lblFhyo2_2Kingaku11No
        '
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku11No.Appearance = Appearance132
        Me.lblFhyo2_2Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku11No.Location = New System.Drawing.Point(348, 453)
        Me.lblFhyo2_2Kingaku11No.Name = "lblFhyo2_2Kingaku11No"
        Me.lblFhyo2_2Kingaku11No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku11No.TabIndex = 944
        Me.lblFhyo2_2Kingaku11No.Text = "⑪"
        '
        'lblFhyo2_2Kingaku11
        '
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku11.Appearance = Appearance131
        Me.lblFhyo2_2Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku11.JustifyFull = True
        Me.lblFhyo2_2Kingaku11.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku11.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku11.Location = New System.Drawing.Point(35, 453)
        Me.lblFhyo2_2Kingaku11.Name = "lblFhyo2_2Kingaku11"
        Me.lblFhyo2_2Kingaku11.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_2Kingaku11.TabIndex = 942
        Me.lblFhyo2_2Kingaku11.Text = "特定課税仕入れに係る支払対価の額"
        '
        'lblFhyo2_2Kingaku22No2
        '
        Me.lblFhyo2_2Kingaku22No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku22No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku22No2.IsEllipse = True
        Me.lblFhyo2_2Kingaku22No2.Location = New System.Drawing.Point(351, 918)
        Me.lblFhyo2_2Kingaku22No2.Name = "lblFhyo2_2Kingaku22No2"
        Me.lblFhyo2_2Kingaku22No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku22No2.TabIndex = 932
        Me.lblFhyo2_2Kingaku22No2.TabStop = False
        Me.lblFhyo2_2Kingaku22No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku16x3
        '
        Appearance130.TextHAlignAsString = "Right"
        Appearance130.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku16x3.Appearance = Appearance130
        Me.lblFhyo2_2Kingaku16x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku16x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku16x3.Location = New System.Drawing.Point(261, 678)
        Me.lblFhyo2_2Kingaku16x3.Name = "lblFhyo2_2Kingaku16x3"
        Me.lblFhyo2_2Kingaku16x3.Size = New System.Drawing.Size(86, 20)
        Me.lblFhyo2_2Kingaku16x3.TabIndex = 931
        Me.lblFhyo2_2Kingaku16x3.Text = "（⑮の金額）"
        '
        'lblFhyo2_2Kingaku1No
        '
        Appearance129.TextHAlignAsString = "Center"
        Appearance129.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku1No.Appearance = Appearance129
        Me.lblFhyo2_2Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku1No.Location = New System.Drawing.Point(348, 43)
        Me.lblFhyo2_2Kingaku1No.Name = "lblFhyo2_2Kingaku1No"
        Me.lblFhyo2_2Kingaku1No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku1No.TabIndex = 46
        Me.lblFhyo2_2Kingaku1No.Text = "①"
        '
        'lblFhyo2_2Kingaku1
        '
        Appearance128.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku1.Appearance = Appearance128
        Me.lblFhyo2_2Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku1.JustifyFull = True
        Me.lblFhyo2_2Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku1.Location = New System.Drawing.Point(35, 42)
        Me.lblFhyo2_2Kingaku1.Name = "lblFhyo2_2Kingaku1"
        Me.lblFhyo2_2Kingaku1.Size = New System.Drawing.Size(312, 41)
        Me.lblFhyo2_2Kingaku1.TabIndex = 49
        Me.lblFhyo2_2Kingaku1.Text = "課税売上額（税抜き）"
        '
        'lblKomoku
        '
        Appearance127.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance127
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 120
        Me.lblKomoku.JustifyPaddingRight = 120
        Me.lblKomoku.Location = New System.Drawing.Point(2, 2)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(365, 38)
        Me.lblKomoku.TabIndex = 629
        Me.lblKomoku.Text = "項目"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine63.TabIndex = 928
        Me.JalnorexLine63.TabStop = False
        '
        'lblFhyo2_2Kingaku2No
        '
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku2No.Appearance = Appearance126
        Me.lblFhyo2_2Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku2No.Location = New System.Drawing.Point(348, 84)
        Me.lblFhyo2_2Kingaku2No.Name = "lblFhyo2_2Kingaku2No"
        Me.lblFhyo2_2Kingaku2No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku2No.TabIndex = 58
        Me.lblFhyo2_2Kingaku2No.Text = "②"
        '
        'lblFhyo2_2Kingaku2
        '
        Appearance125.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku2.Appearance = Appearance125
        Me.lblFhyo2_2Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku2.JustifyFull = True
        Me.lblFhyo2_2Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku2.Location = New System.Drawing.Point(35, 84)
        Me.lblFhyo2_2Kingaku2.Name = "lblFhyo2_2Kingaku2"
        Me.lblFhyo2_2Kingaku2.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_2Kingaku2.TabIndex = 50
        Me.lblFhyo2_2Kingaku2.Text = "免税売上額"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine62.Location = New System.Drawing.Point(34, 83)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine62.TabIndex = 927
        Me.JalnorexLine62.TabStop = False
        '
        'lblFhyo2_2Kingaku3No
        '
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku3No.Appearance = Appearance124
    End Sub

End Class
