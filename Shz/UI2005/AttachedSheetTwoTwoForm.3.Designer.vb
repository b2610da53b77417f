Partial Public Class frmShz10PerFuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Me.lblFhyo2_2Kingaku23x2.Name = "lblFhyo2_2Kingaku23x2"
        Me.lblFhyo2_2Kingaku23x2.Size = New System.Drawing.Size(173, 20)
        Me.lblFhyo2_2Kingaku23x2.TabIndex = 569
        Me.lblFhyo2_2Kingaku23x2.Text = "〔（⑯、⑲又は⑳の金額）±"
        Appearance167.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku23x1.Appearance = Appearance167
        Me.lblFhyo2_2Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku23x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku23x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku23x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku23x1.Location = New System.Drawing.Point(35, 945)
        Me.lblFhyo2_2Kingaku23x1.Name = "lblFhyo2_2Kingaku23x1"
        Me.lblFhyo2_2Kingaku23x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku23x1.TabIndex = 103
        Me.lblFhyo2_2Kingaku23x1.Text = "控除対象仕入税額"
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 862)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine34.TabIndex = 895
        Me.JalnorexLine34.TabStop = False
        Appearance168.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku24x1.Appearance = Appearance168
        Me.lblFhyo2_2Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x1.Location = New System.Drawing.Point(35, 986)
        Me.lblFhyo2_2Kingaku24x1.Name = "lblFhyo2_2Kingaku24x1"
        Me.lblFhyo2_2Kingaku24x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku24x1.TabIndex = 571
        Me.lblFhyo2_2Kingaku24x1.Text = "控除過大調整税額"
        Appearance169.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku24x2.Appearance = Appearance169
        Me.lblFhyo2_2Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku24x2.JustifyFull = True
        Me.lblFhyo2_2Kingaku24x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku24x2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku24x2.Location = New System.Drawing.Point(35, 1006)
        Me.lblFhyo2_2Kingaku24x2.Name = "lblFhyo2_2Kingaku24x2"
        Me.lblFhyo2_2Kingaku24x2.Size = New System.Drawing.Size(164, 20)
        Me.lblFhyo2_2Kingaku24x2.TabIndex = 573
        Me.lblFhyo2_2Kingaku24x2.Text = "〔（⑯、⑲又は⑳の金額）±"
        Me.lblFhyo2_2Kingaku24x9.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku24x9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku24x9.IsEllipse = True
        Me.lblFhyo2_2Kingaku24x9.Location = New System.Drawing.Point(351, 1000)
        Me.lblFhyo2_2Kingaku24x9.Name = "lblFhyo2_2Kingaku24x9"
        Me.lblFhyo2_2Kingaku24x9.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku24x9.TabIndex = 119
        Me.lblFhyo2_2Kingaku24x9.TabStop = False
        Me.lblFhyo2_2Kingaku24x9.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku24No.Appearance = Appearance170
        Me.lblFhyo22Kingaku24No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku24No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku24No.Location = New System.Drawing.Point(348, 986)
        Me.lblFhyo22Kingaku24No.Name = "lblFhyo22Kingaku24No"
        Me.lblFhyo22Kingaku24No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku24No.TabIndex = 114
        Me.lblFhyo22Kingaku24No.Text = "24"
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(34, 903)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine26.TabIndex = 894
        Me.JalnorexLine26.TabStop = False
        Me.lblFhyo2_2Kingaku25x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku25x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku25x3.IsEllipse = True
        Me.lblFhyo2_2Kingaku25x3.Location = New System.Drawing.Point(351, 1041)
        Me.lblFhyo2_2Kingaku25x3.Name = "lblFhyo2_2Kingaku25x3"
        Me.lblFhyo2_2Kingaku25x3.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku25x3.TabIndex = 120
        Me.lblFhyo2_2Kingaku25x3.TabStop = False
        Me.lblFhyo2_2Kingaku25x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku25No.Appearance = Appearance171
        Me.lblFhyo22Kingaku25No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku25No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku25No.Location = New System.Drawing.Point(348, 1027)
        Me.lblFhyo22Kingaku25No.Name = "lblFhyo22Kingaku25No"
        Me.lblFhyo22Kingaku25No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku25No.TabIndex = 116
        Me.lblFhyo22Kingaku25No.Text = "25"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku25.Appearance = Appearance172
        Me.lblFhyo2_2Kingaku25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku25.JustifyFull = True
        Me.lblFhyo2_2Kingaku25.JustifyPaddingLeft = 10
        Me.lblFhyo2_2Kingaku25.JustifyPaddingRight = 10
        Me.lblFhyo2_2Kingaku25.Location = New System.Drawing.Point(2, 1027)
        Me.lblFhyo2_2Kingaku25.Name = "lblFhyo2_2Kingaku25"
        Me.lblFhyo2_2Kingaku25.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_2Kingaku25.TabIndex = 106
        Me.lblFhyo2_2Kingaku25.Text = "貸倒回収に係る消費税額"
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 944)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine39.TabIndex = 891
        Me.JalnorexLine39.TabStop = False
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 1065)
        Me.JalnorexLine42.TabIndex = 606
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine50.TabIndex = 608
        Me.JalnorexLine50.TabStop = False
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine51.TabIndex = 609
        Me.JalnorexLine51.TabStop = False
        Appearance173.TextHAlignAsString = "Center"
        Me.lblKazeiWari2.Appearance = Appearance173
        Me.lblKazeiWari2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari2.Location = New System.Drawing.Point(46, 734)
        Me.lblKazeiWari2.Name = "lblKazeiWari2"
        Me.lblKazeiWari2.Size = New System.Drawing.Size(18, 115)
        Me.lblKazeiWari2.TabIndex = 625
        Me.lblKazeiWari2.Text = "95％未満の場合"
        Appearance174.TextHAlignAsString = "Center"
        Me.lblKazeiWari1.Appearance = Appearance174
        Me.lblKazeiWari1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari1.Location = New System.Drawing.Point(31, 721)
        Me.lblKazeiWari1.Name = "lblKazeiWari1"
        Me.lblKazeiWari1.Size = New System.Drawing.Size(18, 114)
        Me.lblKazeiWari1.TabIndex = 624
        Me.lblKazeiWari1.Text = "課税売上割合が"
        Appearance175.TextHAlignAsString = "Center"
        Me.lblKazeiUriage2.Appearance = Appearance175
        Me.lblKazeiUriage2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2.Location = New System.Drawing.Point(16, 734)
        Me.lblKazeiUriage2.Name = "lblKazeiUriage2"
        Me.lblKazeiUriage2.Size = New System.Drawing.Size(18, 99)
        Me.lblKazeiUriage2.TabIndex = 619
        Me.lblKazeiUriage2.Text = "5億円超又は"
        Appearance176.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = Appearance176
        Me.lblKazeiUriage1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1.Location = New System.Drawing.Point(2, 721)
        Me.lblKazeiUriage1.Name = "lblKazeiUriage1"
        Me.lblKazeiUriage1.Size = New System.Drawing.Size(18, 98)
        Me.lblKazeiUriage1.TabIndex = 618
        Me.lblKazeiUriage1.Text = "課税売上高が"
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1069)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 699)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 863)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 40)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1029)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku23x3.Appearance = Appearance177
        Me.lblFhyo22Kingaku23x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku23x3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku23x3.Location = New System.Drawing.Point(204, 961)
        Me.lblFhyo22Kingaku23x3.Name = "lblFhyo22Kingaku23x3"
        Me.lblFhyo22Kingaku23x3.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo22Kingaku23x3.TabIndex = 935
        Me.lblFhyo22Kingaku23x3.Text = "21"
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku24x3.Appearance = Appearance178
        Me.lblFhyo22Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku24x3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku24x3.Location = New System.Drawing.Point(195, 1002)
        Me.lblFhyo22Kingaku24x3.Name = "lblFhyo22Kingaku24x3"
        Me.lblFhyo22Kingaku24x3.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo22Kingaku24x3.TabIndex = 938
        Me.lblFhyo22Kingaku24x3.Text = "21"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku12.Appearance = Appearance179
        Me.lblFhyo2_2Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku12.JustifyFull = True
        Me.lblFhyo2_2Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku12.Location = New System.Drawing.Point(35, 494)
        Me.lblFhyo2_2Kingaku12.Name = "lblFhyo2_2Kingaku12"
        Me.lblFhyo2_2Kingaku12.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_2Kingaku12.TabIndex = 943
        Me.lblFhyo2_2Kingaku12.Text = "特定課税仕入れに係る消費税額"
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9B)
        Me.pnlKingaku.Controls.Add(Me.txtKazeiUriageRate)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku12X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku11X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku12C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku11C)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1X)
        Me.pnlKingaku.Controls.Add(Me.lblYen4)
        Me.pnlKingaku.Controls.Add(Me.lblYen3)
        Me.pnlKingaku.Controls.Add(Me.lblYen2)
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
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1A)
        Me.pnlKingaku.Controls.Add(Me.lblYen1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku13X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku7X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku4X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku13C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9A)
        Me.pnlKingaku.Controls.Add(Me.lblTotalX1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalX2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16A)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine133)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine56)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine134)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine59)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine135)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine136)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine64)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine137)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine74)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine138)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine139)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine70)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine71)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine75)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine76)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(575, 1069)
        Me.pnlKingaku.TabIndex = 2
        Me.txtFhyo2_2Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_2Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9B.Location = New System.Drawing.Point(146, 379)
        Me.txtFhyo2_2Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku9B.Name = "txtFhyo2_2Kingaku9B"
        Me.txtFhyo2_2Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku9B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9B.TabIndex = 8
        Me.txtFhyo2_2Kingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku9B.Value = Nothing
        Me.txtKazeiUriageRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiUriageRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.Location = New System.Drawing.Point(452, 335)
        Me.txtKazeiUriageRate.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtKazeiUriageRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.Name = "txtKazeiUriageRate"
        Me.txtKazeiUriageRate.ReadOnly = True
        Me.txtKazeiUriageRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageRate.Size = New System.Drawing.Size(50, 20)
        Me.txtKazeiUriageRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.TabIndex = 6
        Me.txtKazeiUriageRate.TabStop = False
        Me.txtKazeiUriageRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageRate.Value = Nothing
        Me.txtFhyo2_2Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
    End Sub
End Class
