Partial Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo2_2Kingaku18x1
        '
        Me.lblFhyo2_2Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku18x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku18x1.JustifyPaddingLeft = 10
        Me.lblFhyo2_2Kingaku18x1.JustifyPaddingRight = 10
        Me.lblFhyo2_2Kingaku18x1.Location = New System.Drawing.Point(2, 740)
        Me.lblFhyo2_2Kingaku18x1.Name = "lblFhyo2_2Kingaku18x1"
        Me.lblFhyo2_2Kingaku18x1.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo2_2Kingaku18x1.TabIndex = 605
        Me.lblFhyo2_2Kingaku18x1.Text = "課税売上高が５億円以下、かつ、"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine47.Location = New System.Drawing.Point(34, 657)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine47.TabIndex = 911
        Me.JalnorexLine47.TabStop = False
        '
        'lblFhyo2_2Kingaku19
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku19.Appearance = Appearance67
        Me.lblFhyo2_2Kingaku19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku19.JustifyFull = True
        Me.lblFhyo2_2Kingaku19.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku19.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku19.Location = New System.Drawing.Point(99, 781)
        Me.lblFhyo2_2Kingaku19.Name = "lblFhyo2_2Kingaku19"
        Me.lblFhyo2_2Kingaku19.Size = New System.Drawing.Size(248, 40)
        Me.lblFhyo2_2Kingaku19.TabIndex = 910
        Me.lblFhyo2_2Kingaku19.Text = "⑰のうち、課税売上げにのみ要するもの"
        '
        'lblKobetsuTaiou
        '
        Me.lblKobetsuTaiou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuTaiou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobetsuTaiou.IsVertical = True
        Me.lblKobetsuTaiou.Location = New System.Drawing.Point(73, 781)
        Me.lblKobetsuTaiou.Name = "lblKobetsuTaiou"
        Me.lblKobetsuTaiou.Size = New System.Drawing.Size(18, 122)
        Me.lblKobetsuTaiou.TabIndex = 909
        Me.lblKobetsuTaiou.TabStop = False
        Me.lblKobetsuTaiou.Text = "個別対応方式"
        Me.lblKobetsuTaiou.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine52.Location = New System.Drawing.Point(34, 698)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine52.TabIndex = 908
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo2_2Kingaku17No
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku17No.Appearance = Appearance69
        Me.lblFhyo2_2Kingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku17No.Location = New System.Drawing.Point(348, 699)
        Me.lblFhyo2_2Kingaku17No.Name = "lblFhyo2_2Kingaku17No"
        Me.lblFhyo2_2Kingaku17No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku17No.TabIndex = 92
        Me.lblFhyo2_2Kingaku17No.Text = "⑰"
        '
        'lblFhyo2_2Kingaku18No
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku18No.Appearance = Appearance71
        Me.lblFhyo2_2Kingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku18No.Location = New System.Drawing.Point(348, 740)
        Me.lblFhyo2_2Kingaku18No.Name = "lblFhyo2_2Kingaku18No"
        Me.lblFhyo2_2Kingaku18No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku18No.TabIndex = 94
        Me.lblFhyo2_2Kingaku18No.Text = "⑱"
        '
        'lblFhyo2_2Kingaku20x2
        '
        Appearance73.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku20x2.Appearance = Appearance73
        Me.lblFhyo2_2Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku20x2.JustifyFull = True
        Me.lblFhyo2_2Kingaku20x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku20x2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku20x2.Location = New System.Drawing.Point(99, 842)
        Me.lblFhyo2_2Kingaku20x2.Name = "lblFhyo2_2Kingaku20x2"
        Me.lblFhyo2_2Kingaku20x2.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_2Kingaku20x2.TabIndex = 621
        Me.lblFhyo2_2Kingaku20x2.Text = "共通して要するもの"
        '
        'lblFhyo2_2Kingaku20x1
        '
        Appearance72.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku20x1.Appearance = Appearance72
        Me.lblFhyo2_2Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku20x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku20x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku20x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku20x1.Location = New System.Drawing.Point(99, 822)
        Me.lblFhyo2_2Kingaku20x1.Name = "lblFhyo2_2Kingaku20x1"
        Me.lblFhyo2_2Kingaku20x1.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_2Kingaku20x1.TabIndex = 620
        Me.lblFhyo2_2Kingaku20x1.Text = "⑰のうち、課税売上げと非課税売上げに"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 739)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine48.TabIndex = 907
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine46.Location = New System.Drawing.Point(98, 781)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine46.TabIndex = 906
        Me.JalnorexLine46.TabStop = False
        '
        'lblFhyo2_2Kingaku19No
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku19No.Appearance = Appearance74
        Me.lblFhyo2_2Kingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku19No.Location = New System.Drawing.Point(348, 781)
        Me.lblFhyo2_2Kingaku19No.Name = "lblFhyo2_2Kingaku19No"
        Me.lblFhyo2_2Kingaku19No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku19No.TabIndex = 96
        Me.lblFhyo2_2Kingaku19No.Text = "⑲"
        '
        'lblFhyo2_2Kingaku21x3
        '
        Appearance76.TextHAlignAsString = "Right"
        Appearance76.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku21x3.Appearance = Appearance76
        Me.lblFhyo2_2Kingaku21x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku21x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku21x3.Location = New System.Drawing.Point(172, 883)
        Me.lblFhyo2_2Kingaku21x3.Name = "lblFhyo2_2Kingaku21x3"
        Me.lblFhyo2_2Kingaku21x3.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo2_2Kingaku21x3.TabIndex = 612
        Me.lblFhyo2_2Kingaku21x3.Text = "〔⑲＋（⑳Ｘ④／⑦）〕"
        '
        'lblFhyo2_2Kingaku21x2
        '
        Appearance77.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku21x2.Appearance = Appearance77
        Me.lblFhyo2_2Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku21x2.Location = New System.Drawing.Point(99, 883)
        Me.lblFhyo2_2Kingaku21x2.Name = "lblFhyo2_2Kingaku21x2"
        Me.lblFhyo2_2Kingaku21x2.Size = New System.Drawing.Size(73, 20)
        Me.lblFhyo2_2Kingaku21x2.TabIndex = 623
        Me.lblFhyo2_2Kingaku21x2.Text = "の税額"
        '
        'lblFhyo2_2Kingaku21x1
        '
        Appearance75.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku21x1.Appearance = Appearance75
        Me.lblFhyo2_2Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku21x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku21x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku21x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku21x1.Location = New System.Drawing.Point(99, 863)
        Me.lblFhyo2_2Kingaku21x1.Name = "lblFhyo2_2Kingaku21x1"
        Me.lblFhyo2_2Kingaku21x1.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_2Kingaku21x1.TabIndex = 609
        Me.lblFhyo2_2Kingaku21x1.Text = "個別対応方式により控除する課税仕入れ等"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 780)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine45.TabIndex = 905
        Me.JalnorexLine45.TabStop = False
        '
        'lblFhyo2_2Kingaku20No
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku20No.Appearance = Appearance79
        Me.lblFhyo2_2Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku20No.Location = New System.Drawing.Point(348, 822)
        Me.lblFhyo2_2Kingaku20No.Name = "lblFhyo2_2Kingaku20No"
        Me.lblFhyo2_2Kingaku20No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku20No.TabIndex = 98
        Me.lblFhyo2_2Kingaku20No.Text = "⑳"
        '
        'lblFhyo2_2Kingaku22x2
        '
        Appearance78.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku22x2.Appearance = Appearance78
        Me.lblFhyo2_2Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku22x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_2Kingaku22x2.JustifyPaddingRight = 10
        Me.lblFhyo2_2Kingaku22x2.Location = New System.Drawing.Point(65, 924)
        Me.lblFhyo2_2Kingaku22x2.Name = "lblFhyo2_2Kingaku22x2"
        Me.lblFhyo2_2Kingaku22x2.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_2Kingaku22x2.TabIndex = 622
        Me.lblFhyo2_2Kingaku22x2.Text = "の税額"
        '
        'lblFhyo2_2Kingaku22x1
        '
        Appearance81.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku22x1.Appearance = Appearance81
        Me.lblFhyo2_2Kingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku22x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku22x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku22x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku22x1.Location = New System.Drawing.Point(65, 904)
        Me.lblFhyo2_2Kingaku22x1.Name = "lblFhyo2_2Kingaku22x1"
        Me.lblFhyo2_2Kingaku22x1.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo2_2Kingaku22x1.TabIndex = 615
        Me.lblFhyo2_2Kingaku22x1.Text = "一括比例配分方式により控除する課税仕入れ等"
        '
        'lblFhyo2_2Kingaku22x3
        '
        Appearance66.TextHAlignAsString = "Right"
        Appearance66.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku22x3.Appearance = Appearance66
        Me.lblFhyo2_2Kingaku22x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku22x3.Location = New System.Drawing.Point(206, 924)
        Me.lblFhyo2_2Kingaku22x3.Name = "lblFhyo2_2Kingaku22x3"
        Me.lblFhyo2_2Kingaku22x3.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_2Kingaku22x3.TabIndex = 616
        Me.lblFhyo2_2Kingaku22x3.Text = "（⑰Ｘ④／⑦）"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine43.Location = New System.Drawing.Point(98, 821)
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
        Me.lblKojogakuThosei2.Location = New System.Drawing.Point(17, 946)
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
        Me.lblKojogakuThosei1.Location = New System.Drawing.Point(1, 946)
        Me.lblKojogakuThosei1.Name = "lblKojogakuThosei1"
        Me.lblKojogakuThosei1.Size = New System.Drawing.Size(15, 121)
        Me.lblKojogakuThosei1.TabIndex = 901
        Me.lblKojogakuThosei1.TabStop = False
        Me.lblKojogakuThosei1.Text = "控　除　税　額"
        Me.lblKojogakuThosei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFhyo2_2Kingaku21No1
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku21No1.Appearance = Appearance80
        Me.lblFhyo2_2Kingaku21No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku21No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!)
        Me.lblFhyo2_2Kingaku21No1.Location = New System.Drawing.Point(348, 863)
        Me.lblFhyo2_2Kingaku21No1.Name = "lblFhyo2_2Kingaku21No1"
        Me.lblFhyo2_2Kingaku21No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku21No1.TabIndex = 108
        Me.lblFhyo2_2Kingaku21No1.Text = "21"
        '
        'lblFhyo2_2Kingaku23x2
        '
        Appearance82.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku23x2.Appearance = Appearance82
        Me.lblFhyo2_2Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku23x2.JustifyFull = True
        Me.lblFhyo2_2Kingaku23x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku23x2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku23x2.Location = New System.Drawing.Point(35, 965)
        Me.lblFhyo2_2Kingaku23x2.Name = "lblFhyo2_2Kingaku23x2"
        Me.lblFhyo2_2Kingaku23x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku23x2.TabIndex = 579
        Me.lblFhyo2_2Kingaku23x2.Text = "消費税額の調整（加算又は減算）額"
        '
        'lblFhyo2_2Kingaku23x1
        '
        Appearance86.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku23x1.Appearance = Appearance86
        Me.lblFhyo2_2Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku23x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku23x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku23x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku23x1.Location = New System.Drawing.Point(35, 945)
        Me.lblFhyo2_2Kingaku23x1.Name = "lblFhyo2_2Kingaku23x1"
        Me.lblFhyo2_2Kingaku23x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku23x1.TabIndex = 578
        Me.lblFhyo2_2Kingaku23x1.Text = "課税売上割合変動時の調整対象固定資産に係る"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine36.Location = New System.Drawing.Point(98, 862)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(269, 1)
        Me.JalnorexLine36.TabIndex = 899
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo2_2Kingaku22No1
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku22No1.Appearance = Appearance70
        Me.lblFhyo2_2Kingaku22No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku22No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku22No1.Location = New System.Drawing.Point(348, 904)
        Me.lblFhyo2_2Kingaku22No1.Name = "lblFhyo2_2Kingaku22No1"
        Me.lblFhyo2_2Kingaku22No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku22No1.TabIndex = 110
        Me.lblFhyo2_2Kingaku22No1.Text = "22"
        '
        'lblFhyo2_2Kingaku24x2
        '
        Appearance84.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x2.Appearance = Appearance84
        Me.lblFhyo2_2Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x2.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x2.Location = New System.Drawing.Point(35, 1006)
        Me.lblFhyo2_2Kingaku24x2.Name = "lblFhyo2_2Kingaku24x2"
        Me.lblFhyo2_2Kingaku24x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku24x2.TabIndex = 575
        Me.lblFhyo2_2Kingaku24x2.Text = "用）に転用した場合の調整（加算又は減算）額"
        '
        'lblFhyo2_2Kingaku24x1
        '
        Appearance68.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku24x1.Appearance = Appearance68
        Me.lblFhyo2_2Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x1.Location = New System.Drawing.Point(35, 986)
        Me.lblFhyo2_2Kingaku24x1.Name = "lblFhyo2_2Kingaku24x1"
        Me.lblFhyo2_2Kingaku24x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku24x1.TabIndex = 574
        Me.lblFhyo2_2Kingaku24x1.Text = "調整対象固定資産を課税業務用（非課税業務"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine25.Location = New System.Drawing.Point(65, 903)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(302, 1)
        Me.JalnorexLine25.TabIndex = 898
        Me.JalnorexLine25.TabStop = False
        '
        'WithholdingLabel
        '
        Me.WithholdingLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WithholdingLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WithholdingLabel.IsVertical = True
        Me.WithholdingLabel.Location = New System.Drawing.Point(10, 1068)
        Me.WithholdingLabel.Name = "lblSasihiki"
        Me.WithholdingLabel.Size = New System.Drawing.Size(15, 81)
        Me.WithholdingLabel.TabIndex = 897
        Me.WithholdingLabel.TabStop = False
        Me.WithholdingLabel.Text = "差引"
        Me.WithholdingLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFhyo2_2Kingaku26x1
        '
        Appearance85.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku26x1.Appearance = Appearance85
        Me.lblFhyo2_2Kingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku26x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku26x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku26x1.Location = New System.Drawing.Point(35, 1068)
        Me.lblFhyo2_2Kingaku26x1.Name = "lblFhyo2_2Kingaku26x1"
        Me.lblFhyo2_2Kingaku26x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku26x1.TabIndex = 103
        Me.lblFhyo2_2Kingaku26x1.Text = "控除対象仕入税額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 944)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine34.TabIndex = 895
        Me.JalnorexLine34.TabStop = False
        '
        'lblFhyo2_2Kingaku27x1
        '
        Appearance87.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku27x1.Appearance = Appearance87
        Me.lblFhyo2_2Kingaku27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku27x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku27x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku27x1.Location = New System.Drawing.Point(35, 1109)
        Me.lblFhyo2_2Kingaku27x1.Name = "lblFhyo2_2Kingaku27x1"
        Me.lblFhyo2_2Kingaku27x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku27x1.TabIndex = 571
        Me.lblFhyo2_2Kingaku27x1.Text = "控除過大調整税額"
        '
        'lblFhyo2_2Kingaku25No2
        '
        Me.lblFhyo2_2Kingaku25No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku25No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku25No2.IsEllipse = True
        Me.lblFhyo2_2Kingaku25No2.Location = New System.Drawing.Point(351, 1041)
        Me.lblFhyo2_2Kingaku25No2.Name = "lblFhyo2_2Kingaku25No2"
        Me.lblFhyo2_2Kingaku25No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku25No2.TabIndex = 119
        Me.lblFhyo2_2Kingaku25No2.TabStop = False
        Me.lblFhyo2_2Kingaku25No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku25No1
        '
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku25No1.Appearance = Appearance83
        Me.lblFhyo2_2Kingaku25No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25No1.Location = New System.Drawing.Point(348, 1027)
        Me.lblFhyo2_2Kingaku25No1.Name = "lblFhyo2_2Kingaku25No1"
        Me.lblFhyo2_2Kingaku25No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku25No1.TabIndex = 114
        Me.lblFhyo2_2Kingaku25No1.Text = "25"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine26.Location = New System.Drawing.Point(34, 985)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine26.TabIndex = 894
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo2_2Kingaku28
        '
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku28.Appearance = Appearance88
        Me.lblFhyo2_2Kingaku28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku28.JustifyFull = True
        Me.lblFhyo2_2Kingaku28.JustifyPaddingLeft = 10
        Me.lblFhyo2_2Kingaku28.JustifyPaddingRight = 10
        Me.lblFhyo2_2Kingaku28.Location = New System.Drawing.Point(2, 1150)
        Me.lblFhyo2_2Kingaku28.Name = "lblFhyo2_2Kingaku28"
        Me.lblFhyo2_2Kingaku28.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_2Kingaku28.TabIndex = 106
        Me.lblFhyo2_2Kingaku28.Text = "貸倒回収に係る消費税額"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine39.TabIndex = 891
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 1188)
        Me.JalnorexLine42.TabIndex = 606
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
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
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 1190)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine51.TabIndex = 609
        Me.JalnorexLine51.TabStop = False
        '
        'lblKazeiWari2
        '
        Appearance65.TextHAlignAsString = "Center"
        Me.lblKazeiWari2.Appearance = Appearance65
        Me.lblKazeiWari2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari2.Location = New System.Drawing.Point(46, 816)
        Me.lblKazeiWari2.Name = "lblKazeiWari2"
        Me.lblKazeiWari2.Size = New System.Drawing.Size(18, 115)
        Me.lblKazeiWari2.TabIndex = 625
        Me.lblKazeiWari2.Text = "95％未満の場合"
        '
        'lblKazeiWari1
        '
        Appearance64.TextHAlignAsString = "Center"
        Me.lblKazeiWari1.Appearance = Appearance64
        Me.lblKazeiWari1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari1.Location = New System.Drawing.Point(31, 816)
        Me.lblKazeiWari1.Name = "lblKazeiWari1"
        Me.lblKazeiWari1.Size = New System.Drawing.Size(18, 114)
        Me.lblKazeiWari1.TabIndex = 624
        Me.lblKazeiWari1.Text = "課税売上割合が"
        '
        'lblKazeiUriage2
        '
        Appearance63.TextHAlignAsString = "Center"
        Me.lblKazeiUriage2.Appearance = Appearance63
        Me.lblKazeiUriage2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2.Location = New System.Drawing.Point(16, 816)
        Me.lblKazeiUriage2.Name = "lblKazeiUriage2"
        Me.lblKazeiUriage2.Size = New System.Drawing.Size(18, 99)
        Me.lblKazeiUriage2.TabIndex = 619
        Me.lblKazeiUriage2.Text = "5億円超又は"
        '
        'lblKazeiUriage1
        '
        Appearance56.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = Appearance56
        Me.lblKazeiUriage1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1.Location = New System.Drawing.Point(2, 816)
        Me.lblKazeiUriage1.Name = "lblKazeiUriage1"
        Me.lblKazeiUriage1.Size = New System.Drawing.Size(18, 98)
        Me.lblKazeiUriage1.TabIndex = 618
        Me.lblKazeiUriage1.Text = "課税売上高が"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
    End Sub

End Class
