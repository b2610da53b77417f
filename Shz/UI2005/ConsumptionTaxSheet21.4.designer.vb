Partial Class frmShz10PerFuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo2_1Kingaku23No
        '
        Me.lblFhyo2_1Kingaku23No.Location = New System.Drawing.Point(348, 945)
        Me.lblFhyo2_1Kingaku23No.Name = "lblFhyo2_1Kingaku23No"
        Me.lblFhyo2_1Kingaku23No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku23No.TabIndex = 112
        Me.lblFhyo2_1Kingaku23No.Text = "23"
        '
        'lblFhyo2_1Kingaku23x2
        '
        Appearance1.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku23x2.Appearance = Appearance1
        Me.lblFhyo2_1Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku23x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku23x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku23x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku23x2.Location = New System.Drawing.Point(35, 965)
        Me.lblFhyo2_1Kingaku23x2.Name = "lblFhyo2_1Kingaku23x2"
        Me.lblFhyo2_1Kingaku23x2.Size = New System.Drawing.Size(173, 20)
        Me.lblFhyo2_1Kingaku23x2.TabIndex = 569
        Me.lblFhyo2_1Kingaku23x2.Text = "〔（⑯、⑲又は⑳の金額）±"
        '
        'lblFhyo2_1Kingaku23x1
        '
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku23x1.Appearance = Appearance2
        Me.lblFhyo2_1Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku23x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku23x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku23x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku23x1.Location = New System.Drawing.Point(35, 945)
        Me.lblFhyo2_1Kingaku23x1.Name = "lblFhyo2_1Kingaku23x1"
        Me.lblFhyo2_1Kingaku23x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku23x1.TabIndex = 103
        Me.lblFhyo2_1Kingaku23x1.Text = "控除対象仕入税額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 862)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine34.TabIndex = 895
        Me.JalnorexLine34.TabStop = False
        '
        'lblFhyo2_1Kingaku24x1
        '
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku24x1.Appearance = Appearance3
        Me.lblFhyo2_1Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku24x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku24x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku24x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku24x1.Location = New System.Drawing.Point(35, 986)
        Me.lblFhyo2_1Kingaku24x1.Name = "lblFhyo2_1Kingaku24x1"
        Me.lblFhyo2_1Kingaku24x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku24x1.TabIndex = 571
        Me.lblFhyo2_1Kingaku24x1.Text = "控除過大調整税額"
        '
        'lblFhyo2_1Kingaku24x2
        '
        Appearance4.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku24x2.Appearance = Appearance4
        Me.lblFhyo2_1Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku24x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku24x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku24x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku24x2.Location = New System.Drawing.Point(35, 1006)
        Me.lblFhyo2_1Kingaku24x2.Name = "lblFhyo2_1Kingaku24x2"
        Me.lblFhyo2_1Kingaku24x2.Size = New System.Drawing.Size(164, 20)
        Me.lblFhyo2_1Kingaku24x2.TabIndex = 573
        Me.lblFhyo2_1Kingaku24x2.Text = "〔（⑯、⑲又は⑳の金額）±"
        '
        'lblFhyo2_1Kingaku24x9
        '
        Me.lblFhyo2_1Kingaku24x9.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku24x9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku24x9.IsEllipse = True
        Me.lblFhyo2_1Kingaku24x9.Location = New System.Drawing.Point(351, 1000)
        Me.lblFhyo2_1Kingaku24x9.Name = "lblFhyo2_1Kingaku24x9"
        Me.lblFhyo2_1Kingaku24x9.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku24x9.TabIndex = 119
        Me.lblFhyo2_1Kingaku24x9.TabStop = False
        Me.lblFhyo2_1Kingaku24x9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku24No
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku24No.Appearance = Appearance5
        Me.lblFhyo2_1Kingaku24No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku24No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku24No.Location = New System.Drawing.Point(348, 986)
        Me.lblFhyo2_1Kingaku24No.Name = "lblFhyo2_1Kingaku24No"
        Me.lblFhyo2_1Kingaku24No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku24No.TabIndex = 114
        Me.lblFhyo2_1Kingaku24No.Text = "24"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(34, 903)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine26.TabIndex = 894
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo2_1Kingaku25x2
        '
        Me.lblFhyo2_1Kingaku25x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku25x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku25x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku25x2.Location = New System.Drawing.Point(351, 1041)
        Me.lblFhyo2_1Kingaku25x2.Name = "lblFhyo2_1Kingaku25x2"
        Me.lblFhyo2_1Kingaku25x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku25x2.TabIndex = 120
        Me.lblFhyo2_1Kingaku25x2.TabStop = False
        Me.lblFhyo2_1Kingaku25x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku25No
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku25No.Appearance = Appearance6
        Me.lblFhyo2_1Kingaku25No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku25No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku25No.Location = New System.Drawing.Point(348, 1027)
        Me.lblFhyo2_1Kingaku25No.Name = "lblFhyo2_1Kingaku25No"
        Me.lblFhyo2_1Kingaku25No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku25No.TabIndex = 116
        Me.lblFhyo2_1Kingaku25No.Text = "25"
        '
        'lblFhyo2_1Kingaku25x1
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku25x1.Appearance = Appearance7
        Me.lblFhyo2_1Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku25x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku25x1.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku25x1.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku25x1.Location = New System.Drawing.Point(2, 1027)
        Me.lblFhyo2_1Kingaku25x1.Name = "lblFhyo2_1Kingaku25x1"
        Me.lblFhyo2_1Kingaku25x1.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_1Kingaku25x1.TabIndex = 106
        Me.lblFhyo2_1Kingaku25x1.Text = "貸倒回収に係る消費税額"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 944)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine39.TabIndex = 891
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 1065)
        Me.JalnorexLine42.TabIndex = 606
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine50.TabIndex = 608
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine51.TabIndex = 609
        Me.JalnorexLine51.TabStop = False
        '
        'lblKazeiWari2
        '
        Appearance8.TextHAlignAsString = "Center"
        Me.lblKazeiWari2.Appearance = Appearance8
        Me.lblKazeiWari2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiWari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari2.Location = New System.Drawing.Point(46, 734)
        Me.lblKazeiWari2.Name = "lblKazeiWari2"
        Me.lblKazeiWari2.Size = New System.Drawing.Size(18, 115)
        Me.lblKazeiWari2.TabIndex = 625
        Me.lblKazeiWari2.Text = "95％未満の場合"
        '
        'lblKazeiWari1
        '
        Appearance9.TextHAlignAsString = "Center"
        Me.lblKazeiWari1.Appearance = Appearance9
        Me.lblKazeiWari1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiWari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari1.Location = New System.Drawing.Point(31, 721)
        Me.lblKazeiWari1.Name = "lblKazeiWari1"
        Me.lblKazeiWari1.Size = New System.Drawing.Size(18, 114)
        Me.lblKazeiWari1.TabIndex = 624
        Me.lblKazeiWari1.Text = "課税売上割合が"
        '
        'lblKazeiUriage2
        '
        Appearance10.TextHAlignAsString = "Center"
        Me.lblKazeiUriage2.Appearance = Appearance10
        Me.lblKazeiUriage2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2.Location = New System.Drawing.Point(16, 734)
        Me.lblKazeiUriage2.Name = "lblKazeiUriage2"
        Me.lblKazeiUriage2.Size = New System.Drawing.Size(18, 99)
        Me.lblKazeiUriage2.TabIndex = 619
        Me.lblKazeiUriage2.Text = "5億円超又は"
        '
        'lblKazeiUriage1
        '
        Appearance11.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = Appearance11
        Me.lblKazeiUriage1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1.Location = New System.Drawing.Point(2, 721)
        Me.lblKazeiUriage1.Name = "lblKazeiUriage1"
        Me.lblKazeiUriage1.Size = New System.Drawing.Size(18, 98)
        Me.lblKazeiUriage1.TabIndex = 618
        Me.lblKazeiUriage1.Text = "課税売上高が"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1069)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 699)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 863)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 40)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1029)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        '
        'lblFhyo2_1Kingaku23x3
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku23x3.Appearance = Appearance12
        Me.lblFhyo2_1Kingaku23x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku23x3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku23x3.Location = New System.Drawing.Point(204, 961)
        Me.lblFhyo2_1Kingaku23x3.Name = "lblFhyo2_1Kingaku23x3"
        Me.lblFhyo2_1Kingaku23x3.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku23x3.TabIndex = 935
        Me.lblFhyo2_1Kingaku23x3.Text = "21"
        '
        'lblFhyo2_1Kingaku24x3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku24x3.Appearance = Appearance13
        Me.lblFhyo2_1Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku24x3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku24x3.Location = New System.Drawing.Point(195, 1002)
        Me.lblFhyo2_1Kingaku24x3.Name = "lblFhyo2_1Kingaku24x3"
        Me.lblFhyo2_1Kingaku24x3.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_1Kingaku24x3.TabIndex = 938
        Me.lblFhyo2_1Kingaku24x3.Text = "21"
        '
        'lblFhyo2_1Kingaku12
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku12.Appearance = Appearance14
        Me.lblFhyo2_1Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo2_1Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku12.JustifyFull = True
        Me.lblFhyo2_1Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku12.Location = New System.Drawing.Point(35, 494)
        Me.lblFhyo2_1Kingaku12.Name = "lblFhyo2_1Kingaku12"
        Me.lblFhyo2_1Kingaku12.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku12.TabIndex = 943
        Me.lblFhyo2_1Kingaku12.Text = "特定課税仕入れに係る消費税額"
        '
        'pnlKingaku
        '
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11E)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuX2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuD2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1F)
        Me.pnlKingaku.Controls.Add(Me.YenLabel4)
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
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25F)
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
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku7F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku6F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku5F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku4F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku3F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku2F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25E)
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
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25D)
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
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10D)
        Me.pnlKingaku.Controls.Add(Me.lblTotalF1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalF2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuE1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuE2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuD1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuX1)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16X)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine133)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine136)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine134)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine135)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine137)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine138)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine139)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(575, 1069)
        Me.pnlKingaku.TabIndex = 2
        '
        'txtFhyo2_1Kingaku12X
        '
        Me.txtFhyo2_1Kingaku12X.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo2_1Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku12X.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo2_1Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo2_1Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku12X.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_1Kingaku12X.Location = New System.Drawing.Point(3, 502)
        Me.txtFhyo2_1Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku12X.Name = "txtFhyo2_1Kingaku12X"
        Me.txtFhyo2_1Kingaku12X.ReadOnly = True
        Me.txtFhyo2_1Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku12X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12X.TabIndex = 22
        Me.txtFhyo2_1Kingaku12X.TabStop = False
        Me.txtFhyo2_1Kingaku12X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku12X.Value = Nothing
        '
        'txtFhyo2_1Kingaku11X
        '
        Me.txtFhyo2_1Kingaku11X.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo2_1Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11X.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo2_1Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo2_1Kingaku11X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku11X.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_1Kingaku11X.Location = New System.Drawing.Point(3, 461)
        Me.txtFhyo2_1Kingaku11X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub
End Class
