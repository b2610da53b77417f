Partial Public Class frmShzVR030Fuhyo23
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'lblFhyo2_3Kingaku19x2
        '
        Appearance163.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku19x2.Appearance = Appearance163
        Me.lblFhyo2_3Kingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku19x2.Location = New System.Drawing.Point(99, 801)
        Me.lblFhyo2_3Kingaku19x2.Name = "lblFhyo2_3Kingaku19x2"
        Me.lblFhyo2_3Kingaku19x2.Size = New System.Drawing.Size(73, 20)
        Me.lblFhyo2_3Kingaku19x2.TabIndex = 623
        Me.lblFhyo2_3Kingaku19x2.Text = "の税額"
        '
        'lblFhyo2_3Kingaku19x1
        '
        Appearance164.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku19x1.Appearance = Appearance164
        Me.lblFhyo2_3Kingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku19x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku19x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku19x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku19x1.Location = New System.Drawing.Point(99, 781)
        Me.lblFhyo2_3Kingaku19x1.Name = "lblFhyo2_3Kingaku19x1"
        Me.lblFhyo2_3Kingaku19x1.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_3Kingaku19x1.TabIndex = 609
        Me.lblFhyo2_3Kingaku19x1.Text = "個別対応方式により控除する課税仕入れ等"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 698)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine45.TabIndex = 905
        Me.JalnorexLine45.TabStop = False
        '
        'lblFhyo2_3Kingaku20No
        '
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku20No.Appearance = Appearance165
        Me.lblFhyo2_3Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku20No.Location = New System.Drawing.Point(348, 822)
        Me.lblFhyo2_3Kingaku20No.Name = "lblFhyo2_3Kingaku20No"
        Me.lblFhyo2_3Kingaku20No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku20No.TabIndex = 98
        Me.lblFhyo2_3Kingaku20No.Text = "⑳"
        '
        'lblFhyo2_3Kingaku20x2
        '
        Appearance166.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku20x2.Appearance = Appearance166
        Me.lblFhyo2_3Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku20x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_3Kingaku20x2.JustifyPaddingRight = 10
        Me.lblFhyo2_3Kingaku20x2.Location = New System.Drawing.Point(65, 842)
        Me.lblFhyo2_3Kingaku20x2.Name = "lblFhyo2_3Kingaku20x2"
        Me.lblFhyo2_3Kingaku20x2.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_3Kingaku20x2.TabIndex = 622
        Me.lblFhyo2_3Kingaku20x2.Text = "の税額"
        '
        'lblFhyo2_3Kingaku20x1
        '
        Appearance167.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku20x1.Appearance = Appearance167
        Me.lblFhyo2_3Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku20x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku20x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku20x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku20x1.Location = New System.Drawing.Point(65, 822)
        Me.lblFhyo2_3Kingaku20x1.Name = "lblFhyo2_3Kingaku20x1"
        Me.lblFhyo2_3Kingaku20x1.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo2_3Kingaku20x1.TabIndex = 615
        Me.lblFhyo2_3Kingaku20x1.Text = "一括比例配分方式により控除する課税仕入れ等"
        '
        'lblFhyo2_3Kingaku20x3
        '
        Appearance168.TextHAlignAsString = "Right"
        Appearance168.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku20x3.Appearance = Appearance168
        Me.lblFhyo2_3Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku20x3.Location = New System.Drawing.Point(206, 842)
        Me.lblFhyo2_3Kingaku20x3.Name = "lblFhyo2_3Kingaku20x3"
        Me.lblFhyo2_3Kingaku20x3.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_3Kingaku20x3.TabIndex = 616
        Me.lblFhyo2_3Kingaku20x3.Text = "（⑮Ｘ④／⑦）"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine43.Location = New System.Drawing.Point(98, 739)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(269, 1)
        Me.JalnorexLine43.TabIndex = 903
        Me.JalnorexLine43.TabStop = False
        '
        'lblKojogakuThosei2
        '
        Me.lblKojogakuThosei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogakuThosei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojogakuThosei2.IsVertical = True
        Me.lblKojogakuThosei2.Location = New System.Drawing.Point(17, 864)
        Me.lblKojogakuThosei2.Name = "lblKojogakuThosei2"
        Me.lblKojogakuThosei2.Size = New System.Drawing.Size(15, 121)
        Me.lblKojogakuThosei2.TabIndex = 902
        Me.lblKojogakuThosei2.TabStop = False
        Me.lblKojogakuThosei2.Text = "の　　調　　整"
        Me.lblKojogakuThosei2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKojogakuThosei1
        '
        Me.lblKojogakuThosei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogakuThosei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojogakuThosei1.IsVertical = True
        Me.lblKojogakuThosei1.Location = New System.Drawing.Point(1, 864)
        Me.lblKojogakuThosei1.Name = "lblKojogakuThosei1"
        Me.lblKojogakuThosei1.Size = New System.Drawing.Size(15, 121)
        Me.lblKojogakuThosei1.TabIndex = 901
        Me.lblKojogakuThosei1.TabStop = False
        Me.lblKojogakuThosei1.Text = "控　除　税　額"
        Me.lblKojogakuThosei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFhyo2_3Kingaku21No1
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku21No1.Appearance = Appearance169
        Me.lblFhyo2_3Kingaku21No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku21No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!)
        Me.lblFhyo2_3Kingaku21No1.Location = New System.Drawing.Point(348, 863)
        Me.lblFhyo2_3Kingaku21No1.Name = "lblFhyo2_3Kingaku21No1"
        Me.lblFhyo2_3Kingaku21No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku21No1.TabIndex = 108
        Me.lblFhyo2_3Kingaku21No1.Text = "21"
        '
        'lblFhyo2_3Kingaku21x2
        '
        Appearance170.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku21x2.Appearance = Appearance170
        Me.lblFhyo2_3Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku21x2.JustifyFull = True
        Me.lblFhyo2_3Kingaku21x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku21x2.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku21x2.Location = New System.Drawing.Point(35, 883)
        Me.lblFhyo2_3Kingaku21x2.Name = "lblFhyo2_3Kingaku21x2"
        Me.lblFhyo2_3Kingaku21x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku21x2.TabIndex = 579
        Me.lblFhyo2_3Kingaku21x2.Text = "消費税額の調整（加算又は減算）額"
        '
        'lblFhyo2_3Kingaku21x1
        '
        Appearance171.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku21x1.Appearance = Appearance171
        Me.lblFhyo2_3Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku21x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku21x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku21x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku21x1.Location = New System.Drawing.Point(35, 863)
        Me.lblFhyo2_3Kingaku21x1.Name = "lblFhyo2_3Kingaku21x1"
        Me.lblFhyo2_3Kingaku21x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku21x1.TabIndex = 578
        Me.lblFhyo2_3Kingaku21x1.Text = "課税売上割合変動時の調整対象固定資産に係る"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine36.Location = New System.Drawing.Point(98, 780)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(269, 1)
        Me.JalnorexLine36.TabIndex = 899
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo2_3Kingaku22No1
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku22No1.Appearance = Appearance172
        Me.lblFhyo2_3Kingaku22No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku22No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku22No1.Location = New System.Drawing.Point(348, 904)
        Me.lblFhyo2_3Kingaku22No1.Name = "lblFhyo2_3Kingaku22No1"
        Me.lblFhyo2_3Kingaku22No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku22No1.TabIndex = 110
        Me.lblFhyo2_3Kingaku22No1.Text = "22"
        '
        'lblFhyo2_3Kingaku22x2
        '
        Appearance173.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku22x2.Appearance = Appearance173
        Me.lblFhyo2_3Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku22x2.JustifyFull = True
        Me.lblFhyo2_3Kingaku22x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku22x2.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku22x2.Location = New System.Drawing.Point(35, 924)
        Me.lblFhyo2_3Kingaku22x2.Name = "lblFhyo2_3Kingaku22x2"
        Me.lblFhyo2_3Kingaku22x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku22x2.TabIndex = 575
        Me.lblFhyo2_3Kingaku22x2.Text = "用）に転用した場合の調整（加算又は減算）額"
        '
        'lblFhyo2_3Kingaku22x1
        '
        Appearance174.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku22x1.Appearance = Appearance174
        Me.lblFhyo2_3Kingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku22x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku22x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku22x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku22x1.Location = New System.Drawing.Point(35, 904)
        Me.lblFhyo2_3Kingaku22x1.Name = "lblFhyo2_3Kingaku22x1"
        Me.lblFhyo2_3Kingaku22x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku22x1.TabIndex = 574
        Me.lblFhyo2_3Kingaku22x1.Text = "調整対象固定資産を課税業務用（非課税業務"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine25.Location = New System.Drawing.Point(65, 821)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(302, 1)
        Me.JalnorexLine25.TabIndex = 898
        Me.JalnorexLine25.TabStop = False
        '
        'lblSasihiki
        '
        Me.lblSasihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihiki.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSasihiki.IsVertical = True
        Me.lblSasihiki.Location = New System.Drawing.Point(10, 986)
        Me.lblSasihiki.Name = "lblSasihiki"
        Me.lblSasihiki.Size = New System.Drawing.Size(15, 81)
        Me.lblSasihiki.TabIndex = 897
        Me.lblSasihiki.TabStop = False
        Me.lblSasihiki.Text = "差引"
        Me.lblSasihiki.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFhyo2_3Kingaku24No1
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku24No1.Appearance = Appearance175
        Me.lblFhyo2_3Kingaku24No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24No1.Location = New System.Drawing.Point(348, 986)
        Me.lblFhyo2_3Kingaku24No1.Name = "lblFhyo2_3Kingaku24No1"
        Me.lblFhyo2_3Kingaku24No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku24No1.TabIndex = 112
        Me.lblFhyo2_3Kingaku24No1.Text = "24"
        '
        'lblFhyo2_3Kingaku24x4
        '
        Appearance176.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku24x4.Appearance = Appearance176
        Me.lblFhyo2_3Kingaku24x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x4.JustifyFull = True
        Me.lblFhyo2_3Kingaku24x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku24x4.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku24x4.Location = New System.Drawing.Point(35, 1009)
        Me.lblFhyo2_3Kingaku24x4.Name = "lblFhyo2_3Kingaku24x4"
        Me.lblFhyo2_3Kingaku24x4.Size = New System.Drawing.Size(140, 20)
        Me.lblFhyo2_3Kingaku24x4.TabIndex = 569
        Me.lblFhyo2_3Kingaku24x4.Text = "（⑯、⑲又は⑳の金額）"
        '
        'lblFhyo2_3Kingaku24x1
        '
        Appearance177.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku24x1.Appearance = Appearance177
        Me.lblFhyo2_3Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku24x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku24x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku24x1.Location = New System.Drawing.Point(35, 986)
        Me.lblFhyo2_3Kingaku24x1.Name = "lblFhyo2_3Kingaku24x1"
        Me.lblFhyo2_3Kingaku24x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku24x1.TabIndex = 103
        Me.lblFhyo2_3Kingaku24x1.Text = "控除対象仕入税額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 862)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine34.TabIndex = 895
        Me.JalnorexLine34.TabStop = False
        '
        'lblFhyo2_3Kingaku25x1
        '
        Appearance178.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku25x1.Appearance = Appearance178
        Me.lblFhyo2_3Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku25x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku25x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku25x1.Location = New System.Drawing.Point(35, 1027)
        Me.lblFhyo2_3Kingaku25x1.Name = "lblFhyo2_3Kingaku25x1"
        Me.lblFhyo2_3Kingaku25x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku25x1.TabIndex = 571
        Me.lblFhyo2_3Kingaku25x1.Text = "控除過大調整税額"
        '
        'lblFhyo2_3Kingaku25x4
        '
        Appearance179.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku25x4.Appearance = Appearance179
        Me.lblFhyo2_3Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x4.JustifyFull = True
        Me.lblFhyo2_3Kingaku25x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku25x4.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku25x4.Location = New System.Drawing.Point(35, 1049)
        Me.lblFhyo2_3Kingaku25x4.Name = "lblFhyo2_3Kingaku25x4"
        Me.lblFhyo2_3Kingaku25x4.Size = New System.Drawing.Size(140, 20)
        Me.lblFhyo2_3Kingaku25x4.TabIndex = 573
        Me.lblFhyo2_3Kingaku25x4.Text = "（⑯、⑲又は⑳の金額）"
        '
        'lblFhyo2_3Kingaku25No2
        '
        Me.lblFhyo2_3Kingaku25No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku25No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku25No2.IsEllipse = True
        Me.lblFhyo2_3Kingaku25No2.Location = New System.Drawing.Point(351, 1041)
        Me.lblFhyo2_3Kingaku25No2.Name = "lblFhyo2_3Kingaku25No2"
        Me.lblFhyo2_3Kingaku25No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku25No2.TabIndex = 119
        Me.lblFhyo2_3Kingaku25No2.TabStop = False
        Me.lblFhyo2_3Kingaku25No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku25No1
        '
        Appearance180.TextHAlignAsString = "Center"
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku25No1.Appearance = Appearance180
        Me.lblFhyo2_3Kingaku25No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25No1.Location = New System.Drawing.Point(348, 1027)
        Me.lblFhyo2_3Kingaku25No1.Name = "lblFhyo2_3Kingaku25No1"
        Me.lblFhyo2_3Kingaku25No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku25No1.TabIndex = 114
        Me.lblFhyo2_3Kingaku25No1.Text = "25"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine26.Location = New System.Drawing.Point(34, 903)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine26.TabIndex = 894
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo2_3Kingaku26No2
        '
        Me.lblFhyo2_3Kingaku26No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku26No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku26No2.IsEllipse = True
        Me.lblFhyo2_3Kingaku26No2.Location = New System.Drawing.Point(351, 1082)
        Me.lblFhyo2_3Kingaku26No2.Name = "lblFhyo2_3Kingaku26No2"
        Me.lblFhyo2_3Kingaku26No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku26No2.TabIndex = 120
        Me.lblFhyo2_3Kingaku26No2.TabStop = False
        Me.lblFhyo2_3Kingaku26No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku26No1
        '
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku26No1.Appearance = Appearance181
        Me.lblFhyo2_3Kingaku26No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26No1.Location = New System.Drawing.Point(348, 1068)
        Me.lblFhyo2_3Kingaku26No1.Name = "lblFhyo2_3Kingaku26No1"
        Me.lblFhyo2_3Kingaku26No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku26No1.TabIndex = 116
        Me.lblFhyo2_3Kingaku26No1.Text = "26"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine39.TabIndex = 891
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.double
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 1106)
        Me.JalnorexLine42.TabIndex = 606
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine50.TabIndex = 608
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 1108)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine51.TabIndex = 609
        Me.JalnorexLine51.TabStop = False
        '
        'lblKazeiWari2
        '
        Appearance182.TextHAlignAsString = "Center"
        Me.lblKazeiWari2.Appearance = Appearance182
        Me.lblKazeiWari2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari2.Location = New System.Drawing.Point(46, 734)
        Me.lblKazeiWari2.Name = "lblKazeiWari2"
        Me.lblKazeiWari2.Size = New System.Drawing.Size(18, 115)
        Me.lblKazeiWari2.TabIndex = 625
        Me.lblKazeiWari2.Text = "95％未満の場合"
        '
        'lblKazeiWari1
        '
        Appearance183.TextHAlignAsString = "Center"
        Me.lblKazeiWari1.Appearance = Appearance183
        Me.lblKazeiWari1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari1.Location = New System.Drawing.Point(31, 734)
        Me.lblKazeiWari1.Name = "lblKazeiWari1"
        Me.lblKazeiWari1.Size = New System.Drawing.Size(18, 114)
        Me.lblKazeiWari1.TabIndex = 624
        Me.lblKazeiWari1.Text = "課税売上割合が"
        '
        'lblKazeiUriage2
        '
        Appearance184.TextHAlignAsString = "Center"
        Me.lblKazeiUriage2.Appearance = Appearance184
        Me.lblKazeiUriage2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2.Location = New System.Drawing.Point(16, 734)
        Me.lblKazeiUriage2.Name = "lblKazeiUriage2"
        Me.lblKazeiUriage2.Size = New System.Drawing.Size(18, 99)
        Me.lblKazeiUriage2.TabIndex = 619
        Me.lblKazeiUriage2.Text = "5億円超又は"
        '
        'lblKazeiUriage1
        '
        Appearance185.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = Appearance185
        Me.lblKazeiUriage1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1.Location = New System.Drawing.Point(2, 734)
        Me.lblKazeiUriage1.Name = "lblKazeiUriage1"
        Me.lblKazeiUriage1.Size = New System.Drawing.Size(18, 98)
        Me.lblKazeiUriage1.TabIndex = 618
        Me.lblKazeiUriage1.Text = "課税売上高が"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.double
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.double
        Me.JalnorexLine60.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.double
        Me.JalnorexLine65.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.double
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 699)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.double
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 863)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.double
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 40)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1070)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        '
        'lblFhyo2_3Kingaku12
        '
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku12.Appearance = Appearance186
        Me.lblFhyo2_3Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku12.JustifyFull = True
        Me.lblFhyo2_3Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku12.Location = New System.Drawing.Point(35, 494)
        Me.lblFhyo2_3Kingaku12.Name = "lblFhyo2_3Kingaku12"
        Me.lblFhyo2_3Kingaku12.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_3Kingaku12.TabIndex = 943
        Me.lblFhyo2_3Kingaku12.Text = "特定課税仕入れに係る消費税額"
        '
        'pnlKingaku
        '
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku23C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku23B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku23A)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine56)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku9B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku9A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku1B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku1A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku12C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku11C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku12B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku11B)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku1C)
        Me.pnlKingaku.Controls.Add(Me.lblYen3)
        Me.pnlKingaku.Controls.Add(Me.lblYen2)
        Me.pnlKingaku.Controls.Add(Me.txtKazeiUriageRate)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate3)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate4)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine30)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine29)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine28)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine27)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine24)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine23)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine20)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine18)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine17)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine15)
    End Sub


End Class
