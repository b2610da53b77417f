Partial Class frmShzV272Fuhyo2
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine17.TabIndex = 82
        Me.JalnorexLine17.TabStop = False
        '
        'lblFhyo2Kingaku11No
        '
        Appearance82.BorderColor = System.Drawing.Color.Black
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku11No.Appearance = Appearance82
        Me.lblFhyo2Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku11No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku11No.Location = New System.Drawing.Point(529, 429)
        Me.lblFhyo2Kingaku11No.Name = "lblFhyo2Kingaku11No"
        Me.lblFhyo2Kingaku11No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku11No.TabIndex = 81
        Me.lblFhyo2Kingaku11No.Text = "⑪"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine16.Location = New System.Drawing.Point(560, 429)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine16.TabIndex = 80
        Me.JalnorexLine16.TabStop = False
        '
        'lblFhyo2Kingaku10No
        '
        Appearance83.BorderColor = System.Drawing.Color.Black
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku10No.Appearance = Appearance83
        Me.lblFhyo2Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku10No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku10No.Location = New System.Drawing.Point(529, 390)
        Me.lblFhyo2Kingaku10No.Name = "lblFhyo2Kingaku10No"
        Me.lblFhyo2Kingaku10No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku10No.TabIndex = 79
        Me.lblFhyo2Kingaku10No.Text = "⑩"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine15.Location = New System.Drawing.Point(560, 390)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine15.TabIndex = 78
        Me.JalnorexLine15.TabStop = False
        '
        'lblFhyo2Kingaku9No
        '
        Appearance84.BorderColor = System.Drawing.Color.Black
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku9No.Appearance = Appearance84
        Me.lblFhyo2Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku9No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku9No.Location = New System.Drawing.Point(529, 351)
        Me.lblFhyo2Kingaku9No.Name = "lblFhyo2Kingaku9No"
        Me.lblFhyo2Kingaku9No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku9No.TabIndex = 77
        Me.lblFhyo2Kingaku9No.Text = "⑨"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine14.Location = New System.Drawing.Point(560, 351)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine14.TabIndex = 76
        Me.JalnorexLine14.TabStop = False
        '
        'lblFhyo2Kingaku8No
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku8No.Appearance = Appearance85
        Me.lblFhyo2Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku8No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku8No.Location = New System.Drawing.Point(529, 312)
        Me.lblFhyo2Kingaku8No.Name = "lblFhyo2Kingaku8No"
        Me.lblFhyo2Kingaku8No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku8No.TabIndex = 75
        Me.lblFhyo2Kingaku8No.Text = "⑧"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine13.Location = New System.Drawing.Point(560, 312)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine13.TabIndex = 74
        Me.JalnorexLine13.TabStop = False
        '
        'lblFhyo2Kingaku121
        '
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku121.Appearance = Appearance86
        Me.lblFhyo2Kingaku121.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku121.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku121.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku121.JustifyFull = True
        Me.lblFhyo2Kingaku121.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku121.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku121.Location = New System.Drawing.Point(40, 468)
        Me.lblFhyo2Kingaku121.Name = "lblFhyo2Kingaku121"
        Me.lblFhyo2Kingaku121.Size = New System.Drawing.Size(490, 40)
        Me.lblFhyo2Kingaku121.TabIndex = 72
        Me.lblFhyo2Kingaku121.Text = "課税貨物に係る消費税額"
        '
        'lblFhyo2Kingaku91
        '
        Appearance87.BorderColor = System.Drawing.Color.Black
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku91.Appearance = Appearance87
        Me.lblFhyo2Kingaku91.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku91.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku91.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku91.JustifyFull = True
        Me.lblFhyo2Kingaku91.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku91.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku91.Location = New System.Drawing.Point(40, 351)
        Me.lblFhyo2Kingaku91.Name = "lblFhyo2Kingaku91"
        Me.lblFhyo2Kingaku91.Size = New System.Drawing.Size(490, 40)
        Me.lblFhyo2Kingaku91.TabIndex = 71
        Me.lblFhyo2Kingaku91.Text = "課税仕入れに係る消費税額（⑧×６.３／１０８）"
        '
        'lblFhyo2Kingaku81
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku81.Appearance = Appearance88
        Me.lblFhyo2Kingaku81.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku81.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku81.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku81.JustifyFull = True
        Me.lblFhyo2Kingaku81.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku81.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku81.Location = New System.Drawing.Point(40, 312)
        Me.lblFhyo2Kingaku81.Name = "lblFhyo2Kingaku81"
        Me.lblFhyo2Kingaku81.Size = New System.Drawing.Size(490, 40)
        Me.lblFhyo2Kingaku81.TabIndex = 70
        Me.lblFhyo2Kingaku81.Text = "課税仕入れに係る支払対価の額（税込み）"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine11.Location = New System.Drawing.Point(560, 273)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine11.TabIndex = 67
        Me.JalnorexLine11.TabStop = False
        '
        'lblFhyo2Kingaku7No
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku7No.Appearance = Appearance89
        Me.lblFhyo2Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku7No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku7No.Location = New System.Drawing.Point(529, 234)
        Me.lblFhyo2Kingaku7No.Name = "lblFhyo2Kingaku7No"
        Me.lblFhyo2Kingaku7No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku7No.TabIndex = 66
        Me.lblFhyo2Kingaku7No.Text = "⑦"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine10.Location = New System.Drawing.Point(560, 234)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine10.TabIndex = 65
        Me.JalnorexLine10.TabStop = False
        '
        'lblFhyo2Kingaku6No
        '
        Appearance90.BorderColor = System.Drawing.Color.Black
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku6No.Appearance = Appearance90
        Me.lblFhyo2Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku6No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku6No.Location = New System.Drawing.Point(529, 195)
        Me.lblFhyo2Kingaku6No.Name = "lblFhyo2Kingaku6No"
        Me.lblFhyo2Kingaku6No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku6No.TabIndex = 64
        Me.lblFhyo2Kingaku6No.Text = "⑥"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine9.Location = New System.Drawing.Point(560, 195)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine9.TabIndex = 63
        Me.JalnorexLine9.TabStop = False
        '
        'lblFhyo2Kingaku5No
        '
        Appearance91.BorderColor = System.Drawing.Color.Black
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku5No.Appearance = Appearance91
        Me.lblFhyo2Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku5No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku5No.Location = New System.Drawing.Point(529, 156)
        Me.lblFhyo2Kingaku5No.Name = "lblFhyo2Kingaku5No"
        Me.lblFhyo2Kingaku5No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku5No.TabIndex = 62
        Me.lblFhyo2Kingaku5No.Text = "⑤"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine8.Location = New System.Drawing.Point(560, 156)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine8.TabIndex = 61
        Me.JalnorexLine8.TabStop = False
        '
        'lblFhyo2Kingaku4No
        '
        Appearance92.BorderColor = System.Drawing.Color.Black
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku4No.Appearance = Appearance92
        Me.lblFhyo2Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku4No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku4No.Location = New System.Drawing.Point(529, 117)
        Me.lblFhyo2Kingaku4No.Name = "lblFhyo2Kingaku4No"
        Me.lblFhyo2Kingaku4No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku4No.TabIndex = 60
        Me.lblFhyo2Kingaku4No.Text = "④"
        '
        'lblFhyo2Kingaku3No
        '
        Appearance93.BorderColor = System.Drawing.Color.Black
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku3No.Appearance = Appearance93
        Me.lblFhyo2Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku3No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku3No.Location = New System.Drawing.Point(529, 78)
        Me.lblFhyo2Kingaku3No.Name = "lblFhyo2Kingaku3No"
        Me.lblFhyo2Kingaku3No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku3No.TabIndex = 59
        Me.lblFhyo2Kingaku3No.Text = "③"
        '
        'lblFhyo2Kingaku2No
        '
        Appearance94.BorderColor = System.Drawing.Color.Black
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku2No.Appearance = Appearance94
        Me.lblFhyo2Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku2No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku2No.Location = New System.Drawing.Point(529, 39)
        Me.lblFhyo2Kingaku2No.Name = "lblFhyo2Kingaku2No"
        Me.lblFhyo2Kingaku2No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku2No.TabIndex = 58
        Me.lblFhyo2Kingaku2No.Text = "②"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine7.Location = New System.Drawing.Point(560, 117)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine7.TabIndex = 57
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine5.Location = New System.Drawing.Point(560, 78)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine5.TabIndex = 56
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine4.Location = New System.Drawing.Point(560, 39)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine4.TabIndex = 55
        Me.JalnorexLine4.TabStop = False
        '
        'lblFhyo2Kingaku61
        '
        Appearance95.BorderColor = System.Drawing.Color.Black
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku61.Appearance = Appearance95
        Me.lblFhyo2Kingaku61.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku61.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku61.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku61.JustifyFull = True
        Me.lblFhyo2Kingaku61.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku61.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku61.Location = New System.Drawing.Point(80, 195)
        Me.lblFhyo2Kingaku61.Name = "lblFhyo2Kingaku61"
        Me.lblFhyo2Kingaku61.Size = New System.Drawing.Size(450, 40)
        Me.lblFhyo2Kingaku61.TabIndex = 54
        Me.lblFhyo2Kingaku61.Text = "非課税売上額"
        '
        'lblFhyo2Kingaku51
        '
        Appearance96.BorderColor = System.Drawing.Color.Black
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku51.Appearance = Appearance96
        Me.lblFhyo2Kingaku51.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku51.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku51.JustifyFull = True
        Me.lblFhyo2Kingaku51.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku51.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku51.Location = New System.Drawing.Point(80, 156)
        Me.lblFhyo2Kingaku51.Name = "lblFhyo2Kingaku51"
        Me.lblFhyo2Kingaku51.Size = New System.Drawing.Size(450, 40)
        Me.lblFhyo2Kingaku51.TabIndex = 53
        Me.lblFhyo2Kingaku51.Text = "課税資産の譲渡等の対価の額（④の金額）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine3.Location = New System.Drawing.Point(40, 156)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(490, 118)
        Me.JalnorexLine3.TabIndex = 52
        Me.JalnorexLine3.TabStop = False
        '
        'lblFhyo2Kingaku31
        '
        Appearance97.BorderColor = System.Drawing.Color.Black
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku31.Appearance = Appearance97
        Me.lblFhyo2Kingaku31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku31.Location = New System.Drawing.Point(80, 78)
        Me.lblFhyo2Kingaku31.Name = "lblFhyo2Kingaku31"
        Me.lblFhyo2Kingaku31.Size = New System.Drawing.Size(450, 40)
        Me.lblFhyo2Kingaku31.TabIndex = 51
        '
        'lblFhyo2Kingaku21
        '
        Appearance98.BorderColor = System.Drawing.Color.Black
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku21.Appearance = Appearance98
        Me.lblFhyo2Kingaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku21.JustifyFull = True
        Me.lblFhyo2Kingaku21.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku21.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku21.Location = New System.Drawing.Point(80, 39)
        Me.lblFhyo2Kingaku21.Name = "lblFhyo2Kingaku21"
        Me.lblFhyo2Kingaku21.Size = New System.Drawing.Size(450, 40)
        Me.lblFhyo2Kingaku21.TabIndex = 50
        Me.lblFhyo2Kingaku21.Text = "免税売上額"
        '
        'lblFhyo2Kingaku11
        '
        Appearance99.BorderColor = System.Drawing.Color.Black
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku11.Appearance = Appearance99
        Me.lblFhyo2Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku11.JustifyFull = True
        Me.lblFhyo2Kingaku11.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku11.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku11.Location = New System.Drawing.Point(80, -1)
        Me.lblFhyo2Kingaku11.Name = "lblFhyo2Kingaku11"
        Me.lblFhyo2Kingaku11.Size = New System.Drawing.Size(450, 41)
        Me.lblFhyo2Kingaku11.TabIndex = 49
        Me.lblFhyo2Kingaku11.Text = "課税売上額（税抜き）"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine2.Location = New System.Drawing.Point(40, -1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(490, 158)
        Me.JalnorexLine2.TabIndex = 48
        Me.JalnorexLine2.TabStop = False
        '
        'lblFhyo2Kingaku1No
        '
        Appearance100.BorderColor = System.Drawing.Color.Black
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku1No.Appearance = Appearance100
        Me.lblFhyo2Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku1No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku1No.Location = New System.Drawing.Point(529, -1)
        Me.lblFhyo2Kingaku1No.Name = "lblFhyo2Kingaku1No"
        Me.lblFhyo2Kingaku1No.Size = New System.Drawing.Size(32, 41)
        Me.lblFhyo2Kingaku1No.TabIndex = 46
        Me.lblFhyo2Kingaku1No.Text = "①"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine6.Location = New System.Drawing.Point(560, -1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(177, 41)
        Me.JalnorexLine6.TabIndex = 47
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, -1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(561, 314)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo2Kingaku241
        '
        Appearance101.BorderColor = System.Drawing.Color.Black
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku241.Appearance = Appearance101
        Me.lblFhyo2Kingaku241.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku241.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku241.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku241.JustifyFull = True
        Me.lblFhyo2Kingaku241.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku241.JustifyPaddingRight = 11
        Me.lblFhyo2Kingaku241.Location = New System.Drawing.Point(0, 935)
        Me.lblFhyo2Kingaku241.Name = "lblFhyo2Kingaku241"
        Me.lblFhyo2Kingaku241.Size = New System.Drawing.Size(530, 39)
        Me.lblFhyo2Kingaku241.TabIndex = 106
        Me.lblFhyo2Kingaku241.Text = "貸倒回収に係る消費税額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine34.Location = New System.Drawing.Point(40, 857)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine34.TabIndex = 570
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine35.Location = New System.Drawing.Point(40, 896)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine35.TabIndex = 572
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine36.Location = New System.Drawing.Point(40, 818)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine36.TabIndex = 576
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo2Kingaku23No
        '
        Appearance102.BorderColor = System.Drawing.Color.Black
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku23No.Appearance = Appearance102
        Me.lblFhyo2Kingaku23No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku23No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku23No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku23No.Location = New System.Drawing.Point(529, 896)
        Me.lblFhyo2Kingaku23No.Name = "lblFhyo2Kingaku23No"
        Me.lblFhyo2Kingaku23No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku23No.TabIndex = 114
        Me.lblFhyo2Kingaku23No.Text = "23"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine38.Location = New System.Drawing.Point(40, 507)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(490, 39)
        Me.JalnorexLine38.TabIndex = 593
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 312)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(530, 273)
        Me.JalnorexLine12.TabIndex = 69
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 584)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(530, 40)
        Me.JalnorexLine47.TabIndex = 627
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 623)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(81, 157)
        Me.JalnorexLine44.TabIndex = 611
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine45.Location = New System.Drawing.Point(80, 623)
    End Sub

End Class
