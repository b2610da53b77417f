Partial Class frmShzVR051Fuhyo23
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance1.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = appearance1
        Me.lblKazeiUriage1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1.Location = New System.Drawing.Point(2, 816)
        Me.lblKazeiUriage1.Name = "lblKazeiUriage1"
        Me.lblKazeiUriage1.Size = New System.Drawing.Size(18, 98)
        Me.lblKazeiUriage1.TabIndex = 618
        Me.lblKazeiUriage1.Text = "課税売上高が"
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vt
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vt
        Me.JalnorexLine60.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vt
        Me.JalnorexLine65.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vt
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 781)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vt
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 945)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vt
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 40)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1152)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku14.Appearance = appearance2
        Me.lblFhyo2_3Kingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku14.JustifyFull = True
        Me.lblFhyo2_3Kingaku14.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku14.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku14.Location = New System.Drawing.Point(35, 576)
        Me.lblFhyo2_3Kingaku14.Name = "lblFhyo2_3Kingaku14"
        Me.lblFhyo2_3Kingaku14.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_3Kingaku14.TabIndex = 943
        Me.lblFhyo2_3Kingaku14.Text = "特定課税仕入れに係る消費税額"
        appearance3.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku26x6.Appearance = appearance3
        Me.lblFhyo2_3Kingaku26x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x6.JustifyFull = True
        Me.lblFhyo2_3Kingaku26x6.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku26x6.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku26x6.Location = New System.Drawing.Point(81, 1091)
        Me.lblFhyo2_3Kingaku26x6.Name = "lblFhyo2_3Kingaku26x6"
        Me.lblFhyo2_3Kingaku26x6.Size = New System.Drawing.Size(32, 20)
        Me.lblFhyo2_3Kingaku26x6.TabIndex = 981
        Me.lblFhyo2_3Kingaku26x6.Text = "又は"
        appearance4.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku26x8.Appearance = appearance4
        Me.lblFhyo2_3Kingaku26x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x8.JustifyFull = True
        Me.lblFhyo2_3Kingaku26x8.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku26x8.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku26x8.Location = New System.Drawing.Point(124, 1091)
        Me.lblFhyo2_3Kingaku26x8.Name = "lblFhyo2_3Kingaku26x8"
        Me.lblFhyo2_3Kingaku26x8.Size = New System.Drawing.Size(53, 20)
        Me.lblFhyo2_3Kingaku26x8.TabIndex = 983
        Me.lblFhyo2_3Kingaku26x8.Text = "の金額）"
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku26x7x1.Appearance = appearance5
        Me.lblFhyo2_3Kingaku26x7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x7x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x7x1.Location = New System.Drawing.Point(108, 1087)
        Me.lblFhyo2_3Kingaku26x7x1.Name = "lblFhyo2_3Kingaku26x7x1"
        Me.lblFhyo2_3Kingaku26x7x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku26x7x1.TabIndex = 984
        Me.lblFhyo2_3Kingaku26x7x1.Text = "22"
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku26x5.Appearance = appearance6
        Me.lblFhyo2_3Kingaku26x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x5.Location = New System.Drawing.Point(69, 1087)
        Me.lblFhyo2_3Kingaku26x5.Name = "lblFhyo2_3Kingaku26x5"
        Me.lblFhyo2_3Kingaku26x5.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku26x5.TabIndex = 985
        Me.lblFhyo2_3Kingaku26x5.Text = "21"
        appearance7.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku26x4.Appearance = appearance7
        Me.lblFhyo2_3Kingaku26x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x4.JustifyFull = True
        Me.lblFhyo2_3Kingaku26x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku26x4.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku26x4.Location = New System.Drawing.Point(35, 1091)
        Me.lblFhyo2_3Kingaku26x4.Name = "lblFhyo2_3Kingaku26x4"
        Me.lblFhyo2_3Kingaku26x4.Size = New System.Drawing.Size(45, 20)
        Me.lblFhyo2_3Kingaku26x4.TabIndex = 569
        Me.lblFhyo2_3Kingaku26x4.Text = "（⑱、"
        appearance8.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku27x8.Appearance = appearance8
        Me.lblFhyo2_3Kingaku27x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x8.JustifyFull = True
        Me.lblFhyo2_3Kingaku27x8.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku27x8.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku27x8.Location = New System.Drawing.Point(124, 1131)
        Me.lblFhyo2_3Kingaku27x8.Name = "lblFhyo2_3Kingaku27x8"
        Me.lblFhyo2_3Kingaku27x8.Size = New System.Drawing.Size(53, 20)
        Me.lblFhyo2_3Kingaku27x8.TabIndex = 990
        Me.lblFhyo2_3Kingaku27x8.Text = "の金額）"
        appearance9.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku27x6.Appearance = appearance9
        Me.lblFhyo2_3Kingaku27x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x6.JustifyFull = True
        Me.lblFhyo2_3Kingaku27x6.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku27x6.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku27x6.Location = New System.Drawing.Point(81, 1131)
        Me.lblFhyo2_3Kingaku27x6.Name = "lblFhyo2_3Kingaku27x6"
        Me.lblFhyo2_3Kingaku27x6.Size = New System.Drawing.Size(32, 20)
        Me.lblFhyo2_3Kingaku27x6.TabIndex = 988
        Me.lblFhyo2_3Kingaku27x6.Text = "又は"
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku27x5.Appearance = appearance10
        Me.lblFhyo2_3Kingaku27x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x5.Location = New System.Drawing.Point(69, 1127)
        Me.lblFhyo2_3Kingaku27x5.Name = "lblFhyo2_3Kingaku27x5"
        Me.lblFhyo2_3Kingaku27x5.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku27x5.TabIndex = 991
        Me.lblFhyo2_3Kingaku27x5.Text = "21"
        appearance11.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku27x4.Appearance = appearance11
        Me.lblFhyo2_3Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x4.JustifyFull = True
        Me.lblFhyo2_3Kingaku27x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku27x4.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku27x4.Location = New System.Drawing.Point(35, 1131)
        Me.lblFhyo2_3Kingaku27x4.Name = "lblFhyo2_3Kingaku27x4"
        Me.lblFhyo2_3Kingaku27x4.Size = New System.Drawing.Size(45, 20)
        Me.lblFhyo2_3Kingaku27x4.TabIndex = 986
        Me.lblFhyo2_3Kingaku27x4.Text = "（⑱、"
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku27x7x1.Appearance = appearance12
        Me.lblFhyo2_3Kingaku27x7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x7x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x7x1.Location = New System.Drawing.Point(108, 1127)
        Me.lblFhyo2_3Kingaku27x7x1.Name = "lblFhyo2_3Kingaku27x7x1"
        Me.lblFhyo2_3Kingaku27x7x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku27x7x1.TabIndex = 992
        Me.lblFhyo2_3Kingaku27x7x1.Text = "22"
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku26x10x2.Appearance = appearance13
        Me.lblFhyo2_3Kingaku26x10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x10x2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x10x2.Location = New System.Drawing.Point(179, 1087)
        Me.lblFhyo2_3Kingaku26x10x2.Name = "lblFhyo2_3Kingaku26x10x2"
        Me.lblFhyo2_3Kingaku26x10x2.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku26x10x2.TabIndex = 935
        Me.lblFhyo2_3Kingaku26x10x2.Text = "23"
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku26x12x1.Appearance = appearance14
        Me.lblFhyo2_3Kingaku26x12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x12x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x12x1.Location = New System.Drawing.Point(211, 1087)
        Me.lblFhyo2_3Kingaku26x12x1.Name = "lblFhyo2_3Kingaku26x12x1"
        Me.lblFhyo2_3Kingaku26x12x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku26x12x1.TabIndex = 949
        Me.lblFhyo2_3Kingaku26x12x1.Text = "24"
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku26x14x1.Appearance = appearance15
        Me.lblFhyo2_3Kingaku26x14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26x14x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26x14x1.Location = New System.Drawing.Point(240, 1087)
        Me.lblFhyo2_3Kingaku26x14x1.Name = "lblFhyo2_3Kingaku26x14x1"
        Me.lblFhyo2_3Kingaku26x14x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku26x14x1.TabIndex = 949
        Me.lblFhyo2_3Kingaku26x14x1.Text = "25"
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku27x10x1.Appearance = appearance16
        Me.lblFhyo2_3Kingaku27x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x10x1.Location = New System.Drawing.Point(179, 1127)
        Me.lblFhyo2_3Kingaku27x10x1.Name = "lblFhyo2_3Kingaku27x10x1"
        Me.lblFhyo2_3Kingaku27x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku27x10x1.TabIndex = 938
        Me.lblFhyo2_3Kingaku27x10x1.Text = "23"
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku27x12x1.Appearance = appearance17
        Me.lblFhyo2_3Kingaku27x12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x12x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x12x1.Location = New System.Drawing.Point(211, 1127)
        Me.lblFhyo2_3Kingaku27x12x1.Name = "lblFhyo2_3Kingaku27x12x1"
        Me.lblFhyo2_3Kingaku27x12x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku27x12x1.TabIndex = 952
        Me.lblFhyo2_3Kingaku27x12x1.Text = "24"
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku27x14x1.Appearance = appearance18
        Me.lblFhyo2_3Kingaku27x14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku27x14x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku27x14x1.Location = New System.Drawing.Point(240, 1127)
        Me.lblFhyo2_3Kingaku27x14x1.Name = "lblFhyo2_3Kingaku27x14x1"
        Me.lblFhyo2_3Kingaku27x14x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku27x14x1.TabIndex = 949
        Me.lblFhyo2_3Kingaku27x14x1.Text = "25"
        Me.lblFhyo2_3Kingaku26No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku26No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku26No2.IsEllipse = True
        Me.lblFhyo2_3Kingaku26No2.Location = New System.Drawing.Point(351, 1082)
        Me.lblFhyo2_3Kingaku26No2.Name = "lblFhyo2_3Kingaku26No2"
        Me.lblFhyo2_3Kingaku26No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku26No2.TabIndex = 120
        Me.lblFhyo2_3Kingaku26No2.TabStop = False
        Me.lblFhyo2_3Kingaku26No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku26No1.Appearance = appearance19
        Me.lblFhyo2_3Kingaku26No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku26No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku26No1.Location = New System.Drawing.Point(348, 1068)
        Me.lblFhyo2_3Kingaku26No1.Name = "lblFhyo2_3Kingaku26No1"
        Me.lblFhyo2_3Kingaku26No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku26No1.TabIndex = 116
        Me.lblFhyo2_3Kingaku26No1.Text = "26"
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku11B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku11A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku11C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku12C)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine64)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku25C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku25B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku25A)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine56)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku9B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku9A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku1B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku1A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku14C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku13C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku14B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku13B)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku1C)
        Me.pnlKingaku.Controls.Add(Me.YenLabel3)
        Me.pnlKingaku.Controls.Add(Me.YenLabel2)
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
        Me.pnlKingaku.Controls.Add(Me.YenLabel1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku28C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku27C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku26C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku24C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku23C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku22C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku21C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku20C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku19C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku18C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku17C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku16C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku15C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku10C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku9C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku7C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku6C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku5C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku4C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku3C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku2C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku28B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku27B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku26B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku24B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku23B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku22B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku21B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku20B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku19B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku18B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku17B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku16B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku15B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku12B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku10B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku28A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku27A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku26A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku24A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku23A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku22A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku21A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku20A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku19A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku18A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku17A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku16A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku15A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku12A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku10A)
        Me.pnlKingaku.Controls.Add(Me.lblTotalC1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalC2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(460, 1192)
        Me.pnlKingaku.TabIndex = 2
        Me.txtFhyo2_3Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku11C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_3Kingaku11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku11C.Location = New System.Drawing.Point(314, 461)
        Me.txtFhyo2_3Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku11C.Name = "txtFhyo2_3Kingaku11C"
        Me.txtFhyo2_3Kingaku11C.ReadOnly = True
        Me.txtFhyo2_3Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku11C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku11C.TabIndex = 20
        Me.txtFhyo2_3Kingaku11C.TabStop = False
        Me.txtFhyo2_3Kingaku11C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_3Kingaku11C.Value = Nothing
        Me.txtFhyo2_3Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku12C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_3Kingaku12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12C.Location = New System.Drawing.Point(314, 502)
        Me.txtFhyo2_3Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku12C.Name = "txtFhyo2_3Kingaku12C"
        Me.txtFhyo2_3Kingaku12C.ReadOnly = True
        Me.txtFhyo2_3Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    End Sub

End Class
