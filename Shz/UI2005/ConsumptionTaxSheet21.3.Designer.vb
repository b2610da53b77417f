Partial Class frmShz10PerFuhyo21
    Inherits frmShz8PerTreePageBase

    '''<summary>
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容は、 
    '''コード エディターを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine54.TabIndex = 915
        Me.JalnorexLine54.TabStop = False
        '
        'lblFhyo2_1Kingaku13No
        '
        Appearance151.TextHAlignAsString = "Center"
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku13No.Appearance = Appearance151
        Me.lblFhyo2_1Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku13No.Location = New System.Drawing.Point(348, 535)
        Me.lblFhyo2_1Kingaku13No.Name = "lblFhyo2_1Kingaku13No"
        Me.lblFhyo2_1Kingaku13No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku13No.TabIndex = 79
        Me.lblFhyo2_1Kingaku13No.Text = "⑬"
        '
        'lblFhyo2_1Kingaku13
        '
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku13.Appearance = Appearance153
        Me.lblFhyo2_1Kingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku13.JustifyFull = True
        Me.lblFhyo2_1Kingaku13.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku13.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku13.Location = New System.Drawing.Point(35, 535)
        Me.lblFhyo2_1Kingaku13.Name = "lblFhyo2_1Kingaku13"
        Me.lblFhyo2_1Kingaku13.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku13.TabIndex = 72
        Me.lblFhyo2_1Kingaku13.Text = "課税貨物に係る消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(34, 452)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine53.TabIndex = 914
        Me.JalnorexLine53.TabStop = False
        '
        'lblFhyo2_1Kingaku14No
        '
        Appearance157.TextHAlignAsString = "Center"
        Appearance157.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku14No.Appearance = Appearance157
        Me.lblFhyo2_1Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14No.Location = New System.Drawing.Point(348, 576)
        Me.lblFhyo2_1Kingaku14No.Name = "lblFhyo2_1Kingaku14No"
        Me.lblFhyo2_1Kingaku14No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku14No.TabIndex = 81
        Me.lblFhyo2_1Kingaku14No.Text = "⑭"
        '
        'lblFhyo2_1Kingaku14x1
        '
        Appearance159.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku14x1.Appearance = Appearance159
        Me.lblFhyo2_1Kingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku14x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku14x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku14x1.Location = New System.Drawing.Point(35, 576)
        Me.lblFhyo2_1Kingaku14x1.Name = "lblFhyo2_1Kingaku14x1"
        Me.lblFhyo2_1Kingaku14x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku14x1.TabIndex = 591
        Me.lblFhyo2_1Kingaku14x1.Text = "納税義務の免除を受けない（受ける）こととなった"
        '
        'lblFhyo2_1Kingaku14x2
        '
        Appearance160.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku14x2.Appearance = Appearance160
        Me.lblFhyo2_1Kingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku14x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku14x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku14x2.Location = New System.Drawing.Point(35, 596)
        Me.lblFhyo2_1Kingaku14x2.Name = "lblFhyo2_1Kingaku14x2"
        Me.lblFhyo2_1Kingaku14x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku14x2.TabIndex = 592
        Me.lblFhyo2_1Kingaku14x2.Text = "場合における消費税額の調整（加算又は減算）額"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(34, 493)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine38.TabIndex = 913
        Me.JalnorexLine38.TabStop = False
        '
        'lblFhyo2_1Kingaku15No
        '
        Appearance154.TextHAlignAsString = "Center"
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku15No.Appearance = Appearance154
        Me.lblFhyo2_1Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku15No.Location = New System.Drawing.Point(348, 617)
        Me.lblFhyo2_1Kingaku15No.Name = "lblFhyo2_1Kingaku15No"
        Me.lblFhyo2_1Kingaku15No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku15No.TabIndex = 83
        Me.lblFhyo2_1Kingaku15No.Text = "⑮"
        '
        'lblFhyo2_1Kingaku15
        '
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku15.Appearance = Appearance156
        Me.lblFhyo2_1Kingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku15.JustifyFull = True
        Me.lblFhyo2_1Kingaku15.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku15.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku15.Location = New System.Drawing.Point(2, 617)
        Me.lblFhyo2_1Kingaku15.Name = "lblFhyo2_1Kingaku15"
        Me.lblFhyo2_1Kingaku15.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_1Kingaku15.TabIndex = 580
        Me.lblFhyo2_1Kingaku15.Text = "課税仕入れ等の税額の合計額（⑩＋⑫＋⑬±⑭）"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(34, 534)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine19.TabIndex = 912
        Me.JalnorexLine19.TabStop = False
        '
        'lblFhyo2_1Kingaku16No
        '
        Appearance155.TextHAlignAsString = "Center"
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku16No.Appearance = Appearance155
        Me.lblFhyo2_1Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16No.Location = New System.Drawing.Point(348, 658)
        Me.lblFhyo2_1Kingaku16No.Name = "lblFhyo2_1Kingaku16No"
        Me.lblFhyo2_1Kingaku16No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku16No.TabIndex = 86
        Me.lblFhyo2_1Kingaku16No.Text = "⑯"
        '
        'lblFhyo2_1Kingaku16x2
        '
        Appearance164.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku16x2.Appearance = Appearance164
        Me.lblFhyo2_1Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku16x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku16x2.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku16x2.Location = New System.Drawing.Point(2, 678)
        Me.lblFhyo2_1Kingaku16x2.Name = "lblFhyo2_1Kingaku16x2"
        Me.lblFhyo2_1Kingaku16x2.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo2_1Kingaku16x2.TabIndex = 606
        Me.lblFhyo2_1Kingaku16x2.Text = "課税売上割合が９５％以上の場合"
        '
        'lblFhyo2_1Kingaku16x1
        '
        Appearance165.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku16x1.Appearance = Appearance165
        Me.lblFhyo2_1Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku16x1.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku16x1.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku16x1.Location = New System.Drawing.Point(2, 658)
        Me.lblFhyo2_1Kingaku16x1.Name = "lblFhyo2_1Kingaku16x1"
        Me.lblFhyo2_1Kingaku16x1.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo2_1Kingaku16x1.TabIndex = 605
        Me.lblFhyo2_1Kingaku16x1.Text = "課税売上高が５億円以下、かつ、"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(34, 575)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine47.TabIndex = 911
        Me.JalnorexLine47.TabStop = False
        '
        'lblFhyo2_1Kingaku17
        '
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku17.Appearance = Appearance163
        Me.lblFhyo2_1Kingaku17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku17.JustifyFull = True
        Me.lblFhyo2_1Kingaku17.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku17.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku17.Location = New System.Drawing.Point(99, 699)
        Me.lblFhyo2_1Kingaku17.Name = "lblFhyo2_1Kingaku17"
        Me.lblFhyo2_1Kingaku17.Size = New System.Drawing.Size(248, 40)
        Me.lblFhyo2_1Kingaku17.TabIndex = 910
        Me.lblFhyo2_1Kingaku17.Text = "⑮のうち、課税売上げにのみ要するもの"
        '
        'lblKobetsuTaiou
        '
        Me.lblKobetsuTaiou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuTaiou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobetsuTaiou.IsVertical = True
        Me.lblKobetsuTaiou.Location = New System.Drawing.Point(73, 699)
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
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(34, 616)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine52.TabIndex = 908
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo2_1Kingaku17No
        '
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku17No.Appearance = Appearance134
        Me.lblFhyo2_1Kingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku17No.Location = New System.Drawing.Point(348, 699)
        Me.lblFhyo2_1Kingaku17No.Name = "lblFhyo2_1Kingaku17No"
        Me.lblFhyo2_1Kingaku17No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku17No.TabIndex = 92
        Me.lblFhyo2_1Kingaku17No.Text = "⑰"
        '
        'lblFhyo2_1Kingaku18No
        '
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku18No.Appearance = Appearance132
        Me.lblFhyo2_1Kingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18No.Location = New System.Drawing.Point(348, 740)
        Me.lblFhyo2_1Kingaku18No.Name = "lblFhyo2_1Kingaku18No"
        Me.lblFhyo2_1Kingaku18No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku18No.TabIndex = 94
        Me.lblFhyo2_1Kingaku18No.Text = "⑱"
        '
        'lblFhyo2_1Kingaku18x2
        '
        Appearance150.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku18x2.Appearance = Appearance150
        Me.lblFhyo2_1Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku18x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku18x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku18x2.Location = New System.Drawing.Point(99, 760)
        Me.lblFhyo2_1Kingaku18x2.Name = "lblFhyo2_1Kingaku18x2"
        Me.lblFhyo2_1Kingaku18x2.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_1Kingaku18x2.TabIndex = 621
        Me.lblFhyo2_1Kingaku18x2.Text = "共通して要するもの"
        '
        'lblFhyo2_1Kingaku18x1
        '
        Appearance152.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku18x1.Appearance = Appearance152
        Me.lblFhyo2_1Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku18x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku18x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku18x1.Location = New System.Drawing.Point(99, 740)
        Me.lblFhyo2_1Kingaku18x1.Name = "lblFhyo2_1Kingaku18x1"
        Me.lblFhyo2_1Kingaku18x1.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_1Kingaku18x1.TabIndex = 620
        Me.lblFhyo2_1Kingaku18x1.Text = "⑮のうち、課税売上げと非課税売上げに"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 657)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine48.TabIndex = 907
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(98, 699)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine46.TabIndex = 906
        Me.JalnorexLine46.TabStop = False
        '
        'lblFhyo2_1Kingaku19No
        '
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku19No.Appearance = Appearance131
        Me.lblFhyo2_1Kingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19No.Location = New System.Drawing.Point(348, 781)
        Me.lblFhyo2_1Kingaku19No.Name = "lblFhyo2_1Kingaku19No"
        Me.lblFhyo2_1Kingaku19No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku19No.TabIndex = 96
        Me.lblFhyo2_1Kingaku19No.Text = "⑲"
        '
        'lblFhyo2_1Kingaku19x3
        '
        Appearance158.TextHAlignAsString = "Right"
        Appearance158.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku19x3.Appearance = Appearance158
        Me.lblFhyo2_1Kingaku19x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19x3.Location = New System.Drawing.Point(172, 801)
        Me.lblFhyo2_1Kingaku19x3.Name = "lblFhyo2_1Kingaku19x3"
        Me.lblFhyo2_1Kingaku19x3.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo2_1Kingaku19x3.TabIndex = 612
        Me.lblFhyo2_1Kingaku19x3.Text = "〔⑰＋（⑱Ｘ④／⑦）〕"
        '
        'lblFhyo2_1Kingaku19x2
        '
        Appearance133.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku19x2.Appearance = Appearance133
        Me.lblFhyo2_1Kingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19x2.Location = New System.Drawing.Point(99, 801)
        Me.lblFhyo2_1Kingaku19x2.Name = "lblFhyo2_1Kingaku19x2"
        Me.lblFhyo2_1Kingaku19x2.Size = New System.Drawing.Size(73, 20)
        Me.lblFhyo2_1Kingaku19x2.TabIndex = 623
        Me.lblFhyo2_1Kingaku19x2.Text = "の税額"
        '
        'lblFhyo2_1Kingaku19x1
        '
        Appearance135.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku19x1.Appearance = Appearance135
        Me.lblFhyo2_1Kingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku19x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku19x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku19x1.Location = New System.Drawing.Point(99, 781)
        Me.lblFhyo2_1Kingaku19x1.Name = "lblFhyo2_1Kingaku19x1"
        Me.lblFhyo2_1Kingaku19x1.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_1Kingaku19x1.TabIndex = 609
        Me.lblFhyo2_1Kingaku19x1.Text = "個別対応方式により控除する課税仕入れ等"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 698)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine45.TabIndex = 905
        Me.JalnorexLine45.TabStop = False
        '
        'lblFhyo2_1Kingaku20No
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku20No.Appearance = Appearance140
        Me.lblFhyo2_1Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20No.Location = New System.Drawing.Point(348, 822)
        Me.lblFhyo2_1Kingaku20No.Name = "lblFhyo2_1Kingaku20No"
        Me.lblFhyo2_1Kingaku20No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku20No.TabIndex = 98
        Me.lblFhyo2_1Kingaku20No.Text = "⑳"
        '
        'lblFhyo2_1Kingaku20x2
        '
        Appearance138.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku20x2.Appearance = Appearance138
        Me.lblFhyo2_1Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku20x2.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku20x2.Location = New System.Drawing.Point(65, 842)
        Me.lblFhyo2_1Kingaku20x2.Name = "lblFhyo2_1Kingaku20x2"
        Me.lblFhyo2_1Kingaku20x2.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_1Kingaku20x2.TabIndex = 622
        Me.lblFhyo2_1Kingaku20x2.Text = "の税額"
        '
        'lblFhyo2_1Kingaku20x1
        '
        Appearance141.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku20x1.Appearance = Appearance141
        Me.lblFhyo2_1Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku20x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku20x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku20x1.Location = New System.Drawing.Point(65, 822)
        Me.lblFhyo2_1Kingaku20x1.Name = "lblFhyo2_1Kingaku20x1"
        Me.lblFhyo2_1Kingaku20x1.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo2_1Kingaku20x1.TabIndex = 615
        Me.lblFhyo2_1Kingaku20x1.Text = "一括比例配分方式により控除する課税仕入れ等"
        '
        'lblFhyo2_1Kingaku20x3
        '
        Appearance139.TextHAlignAsString = "Right"
        Appearance139.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku20x3.Appearance = Appearance139
        Me.lblFhyo2_1Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20x3.Location = New System.Drawing.Point(206, 842)
        Me.lblFhyo2_1Kingaku20x3.Name = "lblFhyo2_1Kingaku20x3"
        Me.lblFhyo2_1Kingaku20x3.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_1Kingaku20x3.TabIndex = 616
        Me.lblFhyo2_1Kingaku20x3.Text = "（⑮Ｘ④／⑦）"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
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
        Me.lblKojogakuThosei2.Size = New System.Drawing.Size(15, 80)
        Me.lblKojogakuThosei2.TabIndex = 902
        Me.lblKojogakuThosei2.TabStop = False
        Me.lblKojogakuThosei2.Text = "　の調整"
        Me.lblKojogakuThosei2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKojogakuThosei1
        '
        Me.lblKojogakuThosei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogakuThosei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojogakuThosei1.IsVertical = True
        Me.lblKojogakuThosei1.Location = New System.Drawing.Point(1, 864)
        Me.lblKojogakuThosei1.Name = "lblKojogakuThosei1"
        Me.lblKojogakuThosei1.Size = New System.Drawing.Size(15, 80)
        Me.lblKojogakuThosei1.TabIndex = 901
        Me.lblKojogakuThosei1.TabStop = False
        Me.lblKojogakuThosei1.Text = "控除税額"
        Me.lblKojogakuThosei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFhyo2_1Kingaku21No
        '
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku21No.Appearance = Appearance161
        Me.lblFhyo2_1Kingaku21No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku21No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!)
        Me.lblFhyo2_1Kingaku21No.Location = New System.Drawing.Point(348, 863)
        Me.lblFhyo2_1Kingaku21No.Name = "lblFhyo2_1Kingaku21No"
        Me.lblFhyo2_1Kingaku21No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku21No.TabIndex = 108
        Me.lblFhyo2_1Kingaku21No.Text = "21"
        '
        'lblFhyo2_1Kingaku21x2
        '
        Appearance162.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku21x2.Appearance = Appearance162
        Me.lblFhyo2_1Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku21x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku21x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku21x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku21x2.Location = New System.Drawing.Point(35, 883)
        Me.lblFhyo2_1Kingaku21x2.Name = "lblFhyo2_1Kingaku21x2"
        Me.lblFhyo2_1Kingaku21x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku21x2.TabIndex = 579
        Me.lblFhyo2_1Kingaku21x2.Text = "消費税額の調整（加算又は減算）額"
        '
        'lblFhyo2_1Kingaku21x1
        '
        Appearance128.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku21x1.Appearance = Appearance128
        Me.lblFhyo2_1Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku21x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku21x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku21x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku21x1.Location = New System.Drawing.Point(35, 863)
        Me.lblFhyo2_1Kingaku21x1.Name = "lblFhyo2_1Kingaku21x1"
        Me.lblFhyo2_1Kingaku21x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku21x1.TabIndex = 578
        Me.lblFhyo2_1Kingaku21x1.Text = "課税売上割合変動時の調整対象固定資産に係る"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(98, 780)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(269, 1)
        Me.JalnorexLine36.TabIndex = 899
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo2_1Kingaku22No
        '
        Appearance136.TextHAlignAsString = "Center"
        Appearance136.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku22No.Appearance = Appearance136
        Me.lblFhyo2_1Kingaku22No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku22No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku22No.Location = New System.Drawing.Point(348, 904)
        Me.lblFhyo2_1Kingaku22No.Name = "lblFhyo2_1Kingaku22No"
        Me.lblFhyo2_1Kingaku22No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku22No.TabIndex = 110
        Me.lblFhyo2_1Kingaku22No.Text = "22"
        '
        'lblFhyo2_1Kingaku22x2
        '
        Appearance124.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku22x2.Appearance = Appearance124
        Me.lblFhyo2_1Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku22x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku22x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku22x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku22x2.Location = New System.Drawing.Point(35, 924)
        Me.lblFhyo2_1Kingaku22x2.Name = "lblFhyo2_1Kingaku22x2"
        Me.lblFhyo2_1Kingaku22x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku22x2.TabIndex = 575
        Me.lblFhyo2_1Kingaku22x2.Text = "用）に転用した場合の調整（加算又は減算）額"
        '
        'lblFhyo2_1Kingaku22x1
        '
        Appearance126.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku22x1.Appearance = Appearance126
        Me.lblFhyo2_1Kingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku22x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku22x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku22x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku22x1.Location = New System.Drawing.Point(35, 904)
        Me.lblFhyo2_1Kingaku22x1.Name = "lblFhyo2_1Kingaku22x1"
        Me.lblFhyo2_1Kingaku22x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku22x1.TabIndex = 574
        Me.lblFhyo2_1Kingaku22x1.Text = "調整対象固定資産を課税業務用（非課税業務"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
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
        Me.lblSasihiki.Location = New System.Drawing.Point(10, 945)
        Me.lblSasihiki.Name = "lblSasihiki"
        Me.lblSasihiki.Size = New System.Drawing.Size(15, 81)
        Me.lblSasihiki.TabIndex = 897
        Me.lblSasihiki.TabStop = False
        Me.lblSasihiki.Text = "差引"
        Me.lblSasihiki.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(34, 944)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine35.TabIndex = 896
        Me.JalnorexLine35.TabStop = False
        '
        'lblFhyo2_1Kingaku23No
        '
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku23No.Appearance = Appearance123
        Me.lblFhyo2_1Kingaku23No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku23No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
