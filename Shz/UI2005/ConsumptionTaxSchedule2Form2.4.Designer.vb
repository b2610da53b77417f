Partial Class frmShzVR051Fuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKazeiWari1
        '
        Me.lblKazeiWari1.TabIndex = 624
        Me.lblKazeiWari1.Text = "課税売上割合が"
        '
        'lblKazeiUriage2
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.lblKazeiUriage2.Appearance = Appearance1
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
        Appearance2.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = Appearance2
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
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 781)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 945)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 40)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1152)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        '
        'lblFhyo2_1Kingaku14
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku14.Appearance = Appearance3
        Me.lblFhyo2_1Kingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14.JustifyFull = True
        Me.lblFhyo2_1Kingaku14.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku14.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku14.Location = New System.Drawing.Point(35, 576)
        Me.lblFhyo2_1Kingaku14.Name = "lblFhyo2_1Kingaku14"
        Me.lblFhyo2_1Kingaku14.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku14.TabIndex = 943
        Me.lblFhyo2_1Kingaku14.Text = "特定課税仕入れに係る消費税額"
        '
        'lblFhyo2_1Kingaku28No2
        '
        Me.lblFhyo2_1Kingaku28No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku28No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku28No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku28No2.Location = New System.Drawing.Point(351, 1163)
        Me.lblFhyo2_1Kingaku28No2.Name = "lblFhyo2_1Kingaku28No2"
        Me.lblFhyo2_1Kingaku28No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku28No2.TabIndex = 971
        Me.lblFhyo2_1Kingaku28No2.TabStop = False
        Me.lblFhyo2_1Kingaku28No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku28No1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku28No1.Appearance = Appearance4
        Me.lblFhyo2_1Kingaku28No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku28No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku28No1.Location = New System.Drawing.Point(348, 1149)
        Me.lblFhyo2_1Kingaku28No1.Name = "lblFhyo2_1Kingaku28No1"
        Me.lblFhyo2_1Kingaku28No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku28No1.TabIndex = 972
        Me.lblFhyo2_1Kingaku28No1.Text = "28"
        '
        'lblFhyo2_1Kingaku27No2
        '
        Me.lblFhyo2_1Kingaku27No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku27No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku27No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku27No2.Location = New System.Drawing.Point(351, 1123)
        Me.lblFhyo2_1Kingaku27No2.Name = "lblFhyo2_1Kingaku27No2"
        Me.lblFhyo2_1Kingaku27No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku27No2.TabIndex = 968
        Me.lblFhyo2_1Kingaku27No2.TabStop = False
        Me.lblFhyo2_1Kingaku27No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku27No1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku27No1.Appearance = Appearance5
        Me.lblFhyo2_1Kingaku27No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27No1.Location = New System.Drawing.Point(348, 1109)
        Me.lblFhyo2_1Kingaku27No1.Name = "lblFhyo2_1Kingaku27No1"
        Me.lblFhyo2_1Kingaku27No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku27No1.TabIndex = 970
        Me.lblFhyo2_1Kingaku27No1.Text = "27"
        '
        'lblFhyo2_1Kingaku26x6
        '
        Appearance6.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x6.Appearance = Appearance6
        Me.lblFhyo2_1Kingaku26x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x6.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x6.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x6.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x6.Location = New System.Drawing.Point(81, 1091)
        Me.lblFhyo2_1Kingaku26x6.Name = "lblFhyo2_1Kingaku26x6"
        Me.lblFhyo2_1Kingaku26x6.Size = New System.Drawing.Size(32, 20)
        Me.lblFhyo2_1Kingaku26x6.TabIndex = 976
        Me.lblFhyo2_1Kingaku26x6.Text = "又は"
        '
        'lblFhyo2_1Kingaku26x5
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku26x5.Appearance = Appearance7
        Me.lblFhyo2_1Kingaku26x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x5.Location = New System.Drawing.Point(69, 1087)
        Me.lblFhyo2_1Kingaku26x5.Name = "lblFhyo2_1Kingaku26x5"
        Me.lblFhyo2_1Kingaku26x5.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku26x5.TabIndex = 974
        Me.lblFhyo2_1Kingaku26x5.Text = "21"
        '
        'lblFhyo2_1Kingaku26x4
        '
        Appearance8.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x4.Appearance = Appearance8
        Me.lblFhyo2_1Kingaku26x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x4.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x4.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x4.Location = New System.Drawing.Point(35, 1091)
        Me.lblFhyo2_1Kingaku26x4.Name = "lblFhyo2_1Kingaku26x4"
        Me.lblFhyo2_1Kingaku26x4.Size = New System.Drawing.Size(45, 20)
        Me.lblFhyo2_1Kingaku26x4.TabIndex = 973
        Me.lblFhyo2_1Kingaku26x4.Text = "（⑱、"
        '
        'lblFhyo2_1Kingaku26x7
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku26x7.Appearance = Appearance9
        Me.lblFhyo2_1Kingaku26x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x7.Location = New System.Drawing.Point(108, 1087)
        Me.lblFhyo2_1Kingaku26x7.Name = "lblFhyo2_1Kingaku26x7"
        Me.lblFhyo2_1Kingaku26x7.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku26x7.TabIndex = 977
        Me.lblFhyo2_1Kingaku26x7.Text = "22"
        '
        'lblFhyo2_1Kingaku26x8
        '
        Appearance10.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x8.Appearance = Appearance10
        Me.lblFhyo2_1Kingaku26x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x8.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x8.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x8.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x8.Location = New System.Drawing.Point(124, 1091)
        Me.lblFhyo2_1Kingaku26x8.Name = "lblFhyo2_1Kingaku26x8"
        Me.lblFhyo2_1Kingaku26x8.Size = New System.Drawing.Size(53, 20)
        Me.lblFhyo2_1Kingaku26x8.TabIndex = 979
        Me.lblFhyo2_1Kingaku26x8.Text = "の金額）"
        '
        'lblFhyo2_1Kingaku27x5x2
        '
        Me.lblFhyo2_1Kingaku27x5x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku27x5x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku27x5x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku27x5x2.Location = New System.Drawing.Point(72, 1131)
        Me.lblFhyo2_1Kingaku27x5x2.Name = "lblFhyo2_1Kingaku27x5x2"
        Me.lblFhyo2_1Kingaku27x5x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku27x5x2.TabIndex = 981
        Me.lblFhyo2_1Kingaku27x5x2.TabStop = False
        Me.lblFhyo2_1Kingaku27x5x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku27x6
        '
        Appearance11.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x6.Appearance = Appearance11
        Me.lblFhyo2_1Kingaku27x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x6.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x6.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x6.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x6.Location = New System.Drawing.Point(81, 1131)
        Me.lblFhyo2_1Kingaku27x6.Name = "lblFhyo2_1Kingaku27x6"
        Me.lblFhyo2_1Kingaku27x6.Size = New System.Drawing.Size(32, 20)
        Me.lblFhyo2_1Kingaku27x6.TabIndex = 982
        Me.lblFhyo2_1Kingaku27x6.Text = "又は"
        '
        'lblFhyo2_1Kingaku27x5
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku27x5.Appearance = Appearance12
        Me.lblFhyo2_1Kingaku27x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x5.Location = New System.Drawing.Point(69, 1127)
        Me.lblFhyo2_1Kingaku27x5.Name = "lblFhyo2_1Kingaku27x5"
        Me.lblFhyo2_1Kingaku27x5.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku27x5.TabIndex = 980
        Me.lblFhyo2_1Kingaku27x5.Text = "21"
        '
        'lblFhyo2_1Kingaku27x4
        '
        Appearance13.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x4.Appearance = Appearance13
        Me.lblFhyo2_1Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x4.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x4.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x4.Location = New System.Drawing.Point(35, 1131)
        Me.lblFhyo2_1Kingaku27x4.Name = "lblFhyo2_1Kingaku27x4"
        Me.lblFhyo2_1Kingaku27x4.Size = New System.Drawing.Size(45, 20)
        Me.lblFhyo2_1Kingaku27x4.TabIndex = 573
        Me.lblFhyo2_1Kingaku27x4.Text = "（⑱、"
        '
        'lblFhyo2_1Kingaku27x7
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku27x7.Appearance = Appearance14
        Me.lblFhyo2_1Kingaku27x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x7.Location = New System.Drawing.Point(108, 1127)
        Me.lblFhyo2_1Kingaku27x7.Name = "lblFhyo2_1Kingaku27x7"
        Me.lblFhyo2_1Kingaku27x7.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku27x7.TabIndex = 983
        Me.lblFhyo2_1Kingaku27x7.Text = "22"
        '
        'lblFhyo2_1Kingaku27x8
        '
        Appearance15.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x8.Appearance = Appearance15
        Me.lblFhyo2_1Kingaku27x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x8.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x8.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x8.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x8.Location = New System.Drawing.Point(124, 1131)
        Me.lblFhyo2_1Kingaku27x8.Name = "lblFhyo2_1Kingaku27x8"
        Me.lblFhyo2_1Kingaku27x8.Size = New System.Drawing.Size(53, 20)
        Me.lblFhyo2_1Kingaku27x8.TabIndex = 985
        Me.lblFhyo2_1Kingaku27x8.Text = "の金額）"
        '
        'lblFhyo2_1Kingaku26x10x1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku26x10x1.Appearance = Appearance16
        Me.lblFhyo2_1Kingaku26x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x10x1.Location = New System.Drawing.Point(179, 1087)
        Me.lblFhyo2_1Kingaku26x10x1.Name = "lblFhyo2_1Kingaku26x10x1"
        Me.lblFhyo2_1Kingaku26x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku26x10x1.TabIndex = 935
        Me.lblFhyo2_1Kingaku26x10x1.Text = "23"
        '
        'lblFhyo2_1Kingaku26x12x1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku26x12x1.Appearance = Appearance17
        Me.lblFhyo2_1Kingaku26x12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x12x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x12x1.Location = New System.Drawing.Point(211, 1087)
        Me.lblFhyo2_1Kingaku26x12x1.Name = "lblFhyo2_1Kingaku26x12x1"
        Me.lblFhyo2_1Kingaku26x12x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku26x12x1.TabIndex = 949
        Me.lblFhyo2_1Kingaku26x12x1.Text = "24"
        '
        'lblFhyo2_1Kingaku26x14x1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku26x14x1.Appearance = Appearance18
        Me.lblFhyo2_1Kingaku26x14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x14x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x14x1.Location = New System.Drawing.Point(240, 1087)
        Me.lblFhyo2_1Kingaku26x14x1.Name = "lblFhyo2_1Kingaku26x14x1"
        Me.lblFhyo2_1Kingaku26x14x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku26x14x1.TabIndex = 949
        Me.lblFhyo2_1Kingaku26x14x1.Text = "25"
        '
        'lblFhyo2_1Kingaku17x2
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku17x2.Appearance = Appearance19
        Me.lblFhyo2_1Kingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku17x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku17x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku17x2.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku17x2.Location = New System.Drawing.Point(87, 719)
        Me.lblFhyo2_1Kingaku17x2.Name = "lblFhyo2_1Kingaku17x2"
        Me.lblFhyo2_1Kingaku17x2.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo2_1Kingaku17x2.TabIndex = 987
        Me.lblFhyo2_1Kingaku17x2.Text = "（⑩＋⑫＋⑭＋⑮±⑯）"
        '
        'lblFhyo2_1Kingaku27x10x1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku27x10x1.Appearance = Appearance20
        Me.lblFhyo2_1Kingaku27x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x10x1.Location = New System.Drawing.Point(179, 1127)
        Me.lblFhyo2_1Kingaku27x10x1.Name = "lblFhyo2_1Kingaku27x10x1"
        Me.lblFhyo2_1Kingaku27x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku27x10x1.TabIndex = 938
        Me.lblFhyo2_1Kingaku27x10x1.Text = "23"
        '
        'lblFhyo2_1Kingaku27x12x1
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku27x12x1.Appearance = Appearance21
        Me.lblFhyo2_1Kingaku27x12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x12x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x12x1.Location = New System.Drawing.Point(211, 1127)
        Me.lblFhyo2_1Kingaku27x12x1.Name = "lblFhyo2_1Kingaku27x12x1"
        Me.lblFhyo2_1Kingaku27x12x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku27x12x1.TabIndex = 952
        Me.lblFhyo2_1Kingaku27x12x1.Text = "24"
        '
        'lblFhyo2_1Kingaku27x14x1
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku27x14x1.Appearance = Appearance22
        Me.lblFhyo2_1Kingaku27x14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x14x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x14x1.Location = New System.Drawing.Point(240, 1127)
        Me.lblFhyo2_1Kingaku27x14x1.Name = "lblFhyo2_1Kingaku27x14x1"
        Me.lblFhyo2_1Kingaku27x14x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku27x14x1.TabIndex = 949
        Me.lblFhyo2_1Kingaku27x14x1.Text = "25"
        '
        'pnlKingaku
        '
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11X)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine70)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine64)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25D)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine56)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku28X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku27X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13E)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuX2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuD2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1F)
        Me.pnlKingaku.Controls.Add(Me.lblYen4)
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
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKingaku.Controls.Add(Me.lblYen1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku28F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku27F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku7F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku6F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku5F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku4F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku3F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku2F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku28E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku27E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku28D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku27D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10D)
        Me.pnlKingaku.Controls.Add(Me.lblTotalF1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalF2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuE1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuE2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuD1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuX1)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18X)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine133)

    End Sub

End Class
