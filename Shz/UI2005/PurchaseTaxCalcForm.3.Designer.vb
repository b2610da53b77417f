Imports Jalnorex.Ixvorio.Framework

Partial Class frmShz10PerT05x03x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKingaku12
        '
        Me.lblKingaku12.Size = New System.Drawing.Size(307, 56)
        Me.lblKingaku12.TabIndex = 2111
        Me.lblKingaku12.Text = "課税仕入れに係る消費税額"
        '
        'lblKingaku11x1
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Bottom"
        Me.lblKingaku11x1.Appearance = Appearance92
        Me.lblKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku11x1.JustifyFull = True
        Me.lblKingaku11x1.Location = New System.Drawing.Point(64, 57)
        Me.lblKingaku11x1.Name = "lblKingaku11x1"
        Me.lblKingaku11x1.Size = New System.Drawing.Size(307, 28)
        Me.lblKingaku11x1.TabIndex = 2110
        Me.lblKingaku11x1.Text = "課税仕入れに係る支払対価の額(税込み)"
        '
        'lblKingaku11x2
        '
        Appearance88.TextHAlignAsString = "Left"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblKingaku11x2.Appearance = Appearance88
        Me.lblKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku11x2.Location = New System.Drawing.Point(64, 88)
        Me.lblKingaku11x2.Name = "lblKingaku11x2"
        Me.lblKingaku11x2.Size = New System.Drawing.Size(307, 23)
        Me.lblKingaku11x2.TabIndex = 2109
        Me.lblKingaku11x2.Text = "(※2)"
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.BottomDash
        Me.JalnorexLine75.Location = New System.Drawing.Point(393, 228)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(257, 56)
        Me.JalnorexLine75.TabIndex = 2090
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.BottomDash
        Me.JalnorexLine37.Location = New System.Drawing.Point(393, 171)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(257, 56)
        Me.JalnorexLine37.TabIndex = 2089
        Me.JalnorexLine37.TabStop = False
        '
        'lblZeiritsu78x2
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblZeiritsu78x2.Appearance = Appearance74
        Me.lblZeiritsu78x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu78x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu78x2.Location = New System.Drawing.Point(653, 28)
        Me.lblZeiritsu78x2.Name = "lblZeiritsu78x2"
        Me.lblZeiritsu78x2.Size = New System.Drawing.Size(275, 28)
        Me.lblZeiritsu78x2.TabIndex = 2088
        Me.lblZeiritsu78x2.Text = "ロ"
        '
        'lblZeiritsu624x2
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblZeiritsu624x2.Appearance = Appearance58
        Me.lblZeiritsu624x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu624x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu624x2.Location = New System.Drawing.Point(393, 28)
        Me.lblZeiritsu624x2.Name = "lblZeiritsu624x2"
        Me.lblZeiritsu624x2.Size = New System.Drawing.Size(258, 28)
        Me.lblZeiritsu624x2.TabIndex = 2087
        Me.lblZeiritsu624x2.Text = "イ"
        '
        'lblZeiritsu78x1
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Bottom"
        Me.lblZeiritsu78x1.Appearance = Appearance73
        Me.lblZeiritsu78x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu78x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu78x1.Location = New System.Drawing.Point(653, 2)
        Me.lblZeiritsu78x1.Name = "lblZeiritsu78x1"
        Me.lblZeiritsu78x1.Size = New System.Drawing.Size(275, 28)
        Me.lblZeiritsu78x1.TabIndex = 2086
        Me.lblZeiritsu78x1.Text = "税率7.8％適用分"
        '
        'lblZeiritsu624x1
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Bottom"
        Me.lblZeiritsu624x1.Appearance = Appearance62
        Me.lblZeiritsu624x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu624x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu624x1.Location = New System.Drawing.Point(393, 2)
        Me.lblZeiritsu624x1.Name = "lblZeiritsu624x1"
        Me.lblZeiritsu624x1.Size = New System.Drawing.Size(258, 28)
        Me.lblZeiritsu624x1.TabIndex = 2085
        Me.lblZeiritsu624x1.Text = "税率6.24％適用分"
        '
        'lblKingaku17No
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKingaku17No.Appearance = Appearance70
        Me.lblKingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku17No.Location = New System.Drawing.Point(372, 400)
        Me.lblKingaku17No.Name = "lblKingaku17No"
        Me.lblKingaku17No.Size = New System.Drawing.Size(20, 72)
        Me.lblKingaku17No.TabIndex = 2081
        Me.lblKingaku17No.Text = "⑰"
        '
        'lblKingaku16No
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKingaku16No.Appearance = Appearance57
        Me.lblKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku16No.Location = New System.Drawing.Point(372, 342)
        Me.lblKingaku16No.Name = "lblKingaku16No"
        Me.lblKingaku16No.Size = New System.Drawing.Size(20, 56)
        Me.lblKingaku16No.TabIndex = 2080
        Me.lblKingaku16No.Text = "⑯"
        '
        'lblKingaku15No
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKingaku15No.Appearance = Appearance69
        Me.lblKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku15No.Location = New System.Drawing.Point(372, 285)
        Me.lblKingaku15No.Name = "lblKingaku15No"
        Me.lblKingaku15No.Size = New System.Drawing.Size(20, 56)
        Me.lblKingaku15No.TabIndex = 2079
        Me.lblKingaku15No.Text = "⑮"
        '
        'lblKingaku14No
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblKingaku14No.Appearance = Appearance61
        Me.lblKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku14No.Location = New System.Drawing.Point(372, 228)
        Me.lblKingaku14No.Name = "lblKingaku14No"
        Me.lblKingaku14No.Size = New System.Drawing.Size(20, 56)
        Me.lblKingaku14No.TabIndex = 2078
        Me.lblKingaku14No.Text = "⑭"
        '
        'lblKingaku13No
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKingaku13No.Appearance = Appearance68
        Me.lblKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku13No.Location = New System.Drawing.Point(372, 171)
        Me.lblKingaku13No.Name = "lblKingaku13No"
        Me.lblKingaku13No.Size = New System.Drawing.Size(20, 56)
        Me.lblKingaku13No.TabIndex = 2077
        Me.lblKingaku13No.Text = "⑬"
        '
        'lblKingaku12No
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKingaku12No.Appearance = Appearance60
        Me.lblKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku12No.Location = New System.Drawing.Point(372, 114)
        Me.lblKingaku12No.Name = "lblKingaku12No"
        Me.lblKingaku12No.Size = New System.Drawing.Size(20, 56)
        Me.lblKingaku12No.TabIndex = 2076
        Me.lblKingaku12No.Text = "⑫"
        '
        'lblKingaku11No
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblKingaku11No.Appearance = Appearance89
        Me.lblKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11No.Location = New System.Drawing.Point(372, 57)
        Me.lblKingaku11No.Name = "lblKingaku11No"
        Me.lblKingaku11No.Size = New System.Drawing.Size(20, 56)
        Me.lblKingaku11No.TabIndex = 1885
        Me.lblKingaku11No.Text = "⑪"
        '
        'lblOroshiKouriIgai2
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblOroshiKouriIgai2.Appearance = Appearance93
        Me.lblOroshiKouriIgai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblOroshiKouriIgai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblOroshiKouriIgai2.Location = New System.Drawing.Point(20, 58)
        Me.lblOroshiKouriIgai2.Name = "lblOroshiKouriIgai2"
        Me.lblOroshiKouriIgai2.Size = New System.Drawing.Size(20, 353)
        Me.lblOroshiKouriIgai2.TabIndex = 2074
        Me.lblOroshiKouriIgai2.Text = "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "係" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "課" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "引"
        '
        'lblOroshiKouriIgai1
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblOroshiKouriIgai1.Appearance = Appearance71
        Me.lblOroshiKouriIgai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblOroshiKouriIgai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblOroshiKouriIgai1.Location = New System.Drawing.Point(2, 57)
        Me.lblOroshiKouriIgai1.Name = "lblOroshiKouriIgai1"
        Me.lblOroshiKouriIgai1.Size = New System.Drawing.Size(20, 413)
        Me.lblOroshiKouriIgai1.TabIndex = 2040
        Me.lblOroshiKouriIgai1.Text = "卸" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "売" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "小" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "売" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の"
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine76.Location = New System.Drawing.Point(651, 0)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(1, 475)
        Me.JalnorexLine76.TabIndex = 2073
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine74.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(390, 54)
        Me.JalnorexLine74.TabIndex = 2060
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine73.Location = New System.Drawing.Point(672, 398)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(1, 77)
        Me.JalnorexLine73.TabIndex = 2071
        Me.JalnorexLine73.TabStop = False
        '
        'lblKingaku17x1
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Bottom"
        Me.lblKingaku17x1.Appearance = Appearance72
        Me.lblKingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku17x1.JustifyFull = True
        Me.lblKingaku17x1.Location = New System.Drawing.Point(41, 408)
        Me.lblKingaku17x1.Name = "lblKingaku17x1"
        Me.lblKingaku17x1.Size = New System.Drawing.Size(328, 28)
        Me.lblKingaku17x1.TabIndex = 2060
        Me.lblKingaku17x1.Text = "課税仕入れ等の税額の合計額"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine71.Location = New System.Drawing.Point(63, 398)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(868, 1)
        Me.JalnorexLine71.TabIndex = 2070
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine70.Location = New System.Drawing.Point(63, 341)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(868, 1)
        Me.JalnorexLine70.TabIndex = 2069
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine69.Location = New System.Drawing.Point(63, 284)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(868, 1)
        Me.JalnorexLine69.TabIndex = 2068
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine68.Location = New System.Drawing.Point(63, 227)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(868, 1)
        Me.JalnorexLine68.TabIndex = 2067
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine67.Location = New System.Drawing.Point(63, 170)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(868, 1)
        Me.JalnorexLine67.TabIndex = 2066
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine66.Location = New System.Drawing.Point(63, 113)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(868, 1)
        Me.JalnorexLine66.TabIndex = 2064
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine16.Location = New System.Drawing.Point(63, 57)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 341)
        Me.JalnorexLine16.TabIndex = 2062
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine65.Location = New System.Drawing.Point(1, 56)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(929, 1)
        Me.JalnorexLine65.TabIndex = 2061
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine13.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 477)
        Me.JalnorexLine13.TabIndex = 1912
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine15.Location = New System.Drawing.Point(371, 56)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 420)
        Me.JalnorexLine15.TabIndex = 1911
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine18.Location = New System.Drawing.Point(40, 56)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine18.TabIndex = 51
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(930, 2)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 472)
        Me.JalnorexLine38.TabIndex = 3
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(2, 474)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine39.TabIndex = 17
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine61.TabIndex = 1
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(2, 476)
        Me.JalnorexLine62.TabIndex = 0
        Me.JalnorexLine62.TabStop = False
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.lblName2)
        Me.pnlInput1.Controls.Add(Me.txtToTaishoKikan)
        Me.pnlInput1.Controls.Add(Me.txtFromTaishoKikan)
        Me.pnlInput1.Controls.Add(Me.lblTaishoKikan2)
        Me.pnlInput1.Controls.Add(Me.txtToKazeiKikan)
        Me.pnlInput1.Controls.Add(Me.lblName1)
        Me.pnlInput1.Controls.Add(Me.txtFromKazeiKikan)
        Me.pnlInput1.Controls.Add(Me.txtName)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiKikan2)
        Me.pnlInput1.Controls.Add(Me.lblTaishoKikan1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiKikan1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput1.Location = New System.Drawing.Point(1, 1)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(932, 56)
        Me.pnlInput1.TabIndex = 1
        '
        'lblName2
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Top"
        Me.lblName2.Appearance = Appearance84
        Me.lblName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName2.JustifyFull = True
        Me.lblName2.Location = New System.Drawing.Point(517, 29)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(69, 25)
        Me.lblName2.TabIndex = 2086
        Me.lblName2.Text = "名称"
        '
        'txtToTaishoKikan
        '
        Me.txtToTaishoKikan.Day = 0
        Me.txtToTaishoKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Era = ""
        Me.txtToTaishoKikan.EraNumber = 0
        Me.txtToTaishoKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToTaishoKikan.Location = New System.Drawing.Point(326, 31)
        Me.txtToTaishoKikan.Month = 0
        Me.txtToTaishoKikan.Name = "txtToTaishoKikan"
        Me.txtToTaishoKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToTaishoKikan.TabIndex = 3
        Me.txtToTaishoKikan.Value = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Year = 0
        '
        'txtFromTaishoKikan
        '
        Me.txtFromTaishoKikan.Day = 0
        Me.txtFromTaishoKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Era = ""
        Me.txtFromTaishoKikan.EraNumber = 0
        Me.txtFromTaishoKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromTaishoKikan.Location = New System.Drawing.Point(118, 31)
        Me.txtFromTaishoKikan.Month = 0
        Me.txtFromTaishoKikan.Name = "txtFromTaishoKikan"
        Me.txtFromTaishoKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromTaishoKikan.TabIndex = 2
        Me.txtFromTaishoKikan.Value = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Year = 0
        '
        'lblTaishoKikan2
        '
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblTaishoKikan2.Appearance = Appearance82
        Me.lblTaishoKikan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTaishoKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTaishoKikan2.Location = New System.Drawing.Point(294, 30)
        Me.lblTaishoKikan2.Name = "lblTaishoKikan2"
        Me.lblTaishoKikan2.Size = New System.Drawing.Size(39, 23)
        Me.lblTaishoKikan2.TabIndex = 2036
        Me.lblTaishoKikan2.Text = "～"
        '
        'txtToKazeiKikan
        '
        Me.txtToKazeiKikan.Day = 0
        Me.txtToKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Era = ""
        Me.txtToKazeiKikan.EraNumber = 0
        Me.txtToKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToKazeiKikan.Location = New System.Drawing.Point(326, 4)
        Me.txtToKazeiKikan.Month = 0
        Me.txtToKazeiKikan.Name = "txtToKazeiKikan"
        Me.txtToKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToKazeiKikan.TabIndex = 1
        Me.txtToKazeiKikan.TabStop = False
        Me.txtToKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Year = 0
        '
        'lblName1
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Bottom"
        Me.lblName1.Appearance = Appearance80
        Me.lblName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName1.JustifyFull = True
        Me.lblName1.Location = New System.Drawing.Point(517, 3)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(69, 25)
        Me.lblName1.TabIndex = 5
        Me.lblName1.Text = "氏名又は"
        '
        'txtFromKazeiKikan
        '
        Me.txtFromKazeiKikan.Day = 0
        Me.txtFromKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Era = ""
        Me.txtFromKazeiKikan.EraNumber = 0
        Me.txtFromKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromKazeiKikan.Location = New System.Drawing.Point(118, 4)
        Me.txtFromKazeiKikan.Month = 0
        Me.txtFromKazeiKikan.Name = "txtFromKazeiKikan"
        Me.txtFromKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromKazeiKikan.TabIndex = 0
        Me.txtFromKazeiKikan.TabStop = False
        Me.txtFromKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Year = 0
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtName.Location = New System.Drawing.Point(593, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtName.Size = New System.Drawing.Size(330, 25)
        Me.txtName.TabIndex = 4
        Me.txtName.TabStop = False
        Me.txtName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine1.Location = New System.Drawing.Point(515, -1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine1.TabIndex = 1941
        Me.JalnorexLine1.TabStop = False
        '
        'lblKazeiKikan2
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblKazeiKikan2.Appearance = Appearance87
        Me.lblKazeiKikan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiKikan2.Location = New System.Drawing.Point(294, 4)
        Me.lblKazeiKikan2.Name = "lblKazeiKikan2"
        Me.lblKazeiKikan2.Size = New System.Drawing.Size(39, 23)
        Me.lblKazeiKikan2.TabIndex = 1939
        Me.lblKazeiKikan2.Text = "～"
        '
        'lblTaishoKikan1
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblTaishoKikan1.Appearance = Appearance65
        Me.lblTaishoKikan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTaishoKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTaishoKikan1.JustifyFull = True
        Me.lblTaishoKikan1.Location = New System.Drawing.Point(2, 30)
        Me.lblTaishoKikan1.Name = "lblTaishoKikan1"
        Me.lblTaishoKikan1.Size = New System.Drawing.Size(109, 23)
        Me.lblTaishoKikan1.TabIndex = 10
        Me.lblTaishoKikan1.Text = "適用対象期間"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine2.Location = New System.Drawing.Point(586, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine2.TabIndex = 54
        Me.JalnorexLine2.TabStop = False
        '
        'lblKazeiKikan1
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblKazeiKikan1.Appearance = Appearance97
        Me.lblKazeiKikan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKikan1.JustifyFull = True
        Me.lblKazeiKikan1.Location = New System.Drawing.Point(2, 4)
        Me.lblKazeiKikan1.Name = "lblKazeiKikan1"
        Me.lblKazeiKikan1.Size = New System.Drawing.Size(109, 23)
        Me.lblKazeiKikan1.TabIndex = 0
        Me.lblKazeiKikan1.Text = "課税期間"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine3.Location = New System.Drawing.Point(113, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine3.TabIndex = 51
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(515, 1)
        Me.JalnorexLine4.TabIndex = 9
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.LeftSingle
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(930, 2)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 52)
        Me.JalnorexLine6.TabIndex = 3
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.TopSingle
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(2, 54)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine7.TabIndex = 17
    End Sub

End Class
