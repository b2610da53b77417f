Partial Public Class frmShzV272KazeiUriage
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナーで必要です。"

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine9.TabIndex = 48
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine8.Location = New System.Drawing.Point(599, 50)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine8.TabIndex = 47
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine7.Location = New System.Drawing.Point(599, 99)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine7.TabIndex = 46
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine5.Location = New System.Drawing.Point(599, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 51)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'lblKazeiUriageKingaku17_No
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku17_No.Appearance = Appearance93
        Me.lblKazeiUriageKingaku17_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku17_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku17_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku17_No.Location = New System.Drawing.Point(568, 785)
        Me.lblKazeiUriageKingaku17_No.Name = "lblKazeiUriageKingaku17_No"
        Me.lblKazeiUriageKingaku17_No.Size = New System.Drawing.Size(32, 152)
        Me.lblKazeiUriageKingaku17_No.TabIndex = 41
        Me.lblKazeiUriageKingaku17_No.Text = "⑰"
        '
        'lblKazeiUriageKingaku15_No
        '
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku15_No.Appearance = Appearance94
        Me.lblKazeiUriageKingaku15_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku15_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku15_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku15_No.Location = New System.Drawing.Point(568, 687)
        Me.lblKazeiUriageKingaku15_No.Name = "lblKazeiUriageKingaku15_No"
        Me.lblKazeiUriageKingaku15_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku15_No.TabIndex = 40
        Me.lblKazeiUriageKingaku15_No.Text = "⑮"
        '
        'lblKazeiUriageKingaku16_No
        '
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku16_No.Appearance = Appearance95
        Me.lblKazeiUriageKingaku16_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku16_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku16_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku16_No.Location = New System.Drawing.Point(568, 736)
        Me.lblKazeiUriageKingaku16_No.Name = "lblKazeiUriageKingaku16_No"
        Me.lblKazeiUriageKingaku16_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku16_No.TabIndex = 39
        Me.lblKazeiUriageKingaku16_No.Text = "⑯"
        '
        'lblKazeiUriageKingaku11_No
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku11_No.Appearance = Appearance96
        Me.lblKazeiUriageKingaku11_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku11_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11_No.Location = New System.Drawing.Point(568, 491)
        Me.lblKazeiUriageKingaku11_No.Name = "lblKazeiUriageKingaku11_No"
        Me.lblKazeiUriageKingaku11_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku11_No.TabIndex = 36
        Me.lblKazeiUriageKingaku11_No.Text = "⑪"
        '
        'lblKazeiUriageKingaku12_No
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku12_No.Appearance = Appearance97
        Me.lblKazeiUriageKingaku12_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku12_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12_No.Location = New System.Drawing.Point(568, 540)
        Me.lblKazeiUriageKingaku12_No.Name = "lblKazeiUriageKingaku12_No"
        Me.lblKazeiUriageKingaku12_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku12_No.TabIndex = 35
        Me.lblKazeiUriageKingaku12_No.Text = "⑫"
        '
        'lblKazeiUriageKingaku13_No
        '
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku13_No.Appearance = Appearance111
        Me.lblKazeiUriageKingaku13_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku13_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku13_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13_No.Location = New System.Drawing.Point(568, 589)
        Me.lblKazeiUriageKingaku13_No.Name = "lblKazeiUriageKingaku13_No"
        Me.lblKazeiUriageKingaku13_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku13_No.TabIndex = 34
        Me.lblKazeiUriageKingaku13_No.Text = "⑬"
        '
        'lblKazeiUriageKingaku14_No
        '
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku14_No.Appearance = Appearance112
        Me.lblKazeiUriageKingaku14_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku14_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku14_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku14_No.Location = New System.Drawing.Point(568, 638)
        Me.lblKazeiUriageKingaku14_No.Name = "lblKazeiUriageKingaku14_No"
        Me.lblKazeiUriageKingaku14_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku14_No.TabIndex = 33
        Me.lblKazeiUriageKingaku14_No.Text = "⑭"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine4.Location = New System.Drawing.Point(58, 785)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(511, 152)
        Me.JalnorexLine4.TabIndex = 24
        Me.JalnorexLine4.TabStop = False
        '
        'lblKazeigaku
        '
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblKazeigaku.Appearance = Appearance113
        Me.lblKazeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeigaku.Location = New System.Drawing.Point(0, 785)
        Me.lblKazeigaku.Name = "lblKazeigaku"
        Me.lblKazeigaku.Size = New System.Drawing.Size(59, 211)
        Me.lblKazeigaku.TabIndex = 23
        '
        'lblKazeiUriageKingaku16
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku16.Appearance = Appearance114
        Me.lblKazeiUriageKingaku16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku16.JustifyFull = True
        Me.lblKazeiUriageKingaku16.JustifyPaddingLeft = 50
        Me.lblKazeiUriageKingaku16.JustifyPaddingRight = 50
        Me.lblKazeiUriageKingaku16.Location = New System.Drawing.Point(2, 737)
        Me.lblKazeiUriageKingaku16.Name = "lblKazeiUriageKingaku16"
        Me.lblKazeiUriageKingaku16.Size = New System.Drawing.Size(569, 50)
        Me.lblKazeiUriageKingaku16.TabIndex = 22
        Me.lblKazeiUriageKingaku16.Text = "課税売上高の合計額（③＋⑥＋⑨＋⑫＋⑮）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 589)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine3.TabIndex = 21
        Me.JalnorexLine3.TabStop = False
        '
        'lblKazeiUriageKingaku15
        '
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku15.Appearance = Appearance115
        Me.lblKazeiUriageKingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku15.JustifyFull = True
        Me.lblKazeiUriageKingaku15.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku15.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku15.Location = New System.Drawing.Point(58, 688)
        Me.lblKazeiUriageKingaku15.Name = "lblKazeiUriageKingaku15"
        Me.lblKazeiUriageKingaku15.Size = New System.Drawing.Size(511, 50)
        Me.lblKazeiUriageKingaku15.TabIndex = 20
        Me.lblKazeiUriageKingaku15.Text = "差引課税売上高（⑬－⑭）"
        '
        'lblKazeiUriageKingaku14
        '
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku14.Appearance = Appearance116
        Me.lblKazeiUriageKingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku14.JustifyFull = True
        Me.lblKazeiUriageKingaku14.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku14.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku14.Location = New System.Drawing.Point(58, 639)
        Me.lblKazeiUriageKingaku14.Name = "lblKazeiUriageKingaku14"
        Me.lblKazeiUriageKingaku14.Size = New System.Drawing.Size(511, 50)
        Me.lblKazeiUriageKingaku14.TabIndex = 19
        Me.lblKazeiUriageKingaku14.Text = "⑬のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku13
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku13.Appearance = Appearance117
        Me.lblKazeiUriageKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13.JustifyFull = True
        Me.lblKazeiUriageKingaku13.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku13.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku13.Location = New System.Drawing.Point(58, 590)
        Me.lblKazeiUriageKingaku13.Name = "lblKazeiUriageKingaku13"
        Me.lblKazeiUriageKingaku13.Size = New System.Drawing.Size(511, 50)
        Me.lblKazeiUriageKingaku13.TabIndex = 18
        Me.lblKazeiUriageKingaku13.Text = "業務用固定資産等の譲渡収入金額"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 442)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine2.TabIndex = 17
        Me.JalnorexLine2.TabStop = False
        '
        'lblKazeiUriageKingaku12
        '
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku12.Appearance = Appearance118
        Me.lblKazeiUriageKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku12.JustifyFull = True
        Me.lblKazeiUriageKingaku12.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku12.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku12.Location = New System.Drawing.Point(58, 541)
        Me.lblKazeiUriageKingaku12.Name = "lblKazeiUriageKingaku12"
        Me.lblKazeiUriageKingaku12.Size = New System.Drawing.Size(511, 50)
        Me.lblKazeiUriageKingaku12.TabIndex = 16
        Me.lblKazeiUriageKingaku12.Text = "差引課税売上高（⑩－⑪）"
        '
        'lblUriagedaka
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblUriagedaka.Appearance = Appearance119
        Me.lblUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriagedaka.Location = New System.Drawing.Point(0, 1)
        Me.lblUriagedaka.Name = "lblUriagedaka"
        Me.lblUriagedaka.Size = New System.Drawing.Size(30, 296)
        Me.lblUriagedaka.TabIndex = 1
        Me.lblUriagedaka.Text = "事業所得に係る課税売上高"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine24.Location = New System.Drawing.Point(58, 99)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine24.TabIndex = 73
        Me.JalnorexLine24.TabStop = False
        '
        'lblKazeiUriageKingaku2_1
        '
        Appearance120.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku2_1.Appearance = Appearance120
        Me.lblKazeiUriageKingaku2_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2_1.JustifyFull = True
        Me.lblKazeiUriageKingaku2_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku2_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku2_1.Location = New System.Drawing.Point(58, 56)
        Me.lblKazeiUriageKingaku2_1.Name = "lblKazeiUriageKingaku2_1"
        Me.lblKazeiUriageKingaku2_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku2_1.TabIndex = 4
        Me.lblKazeiUriageKingaku2_1.Text = "①のうち、課税売上げにならないもの"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine23.Location = New System.Drawing.Point(58, 50)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine23.TabIndex = 71
        Me.JalnorexLine23.TabStop = False
        '
        'txtKazeiUriageKingaku8
        '
        Me.txtKazeiUriageKingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku8.Location = New System.Drawing.Point(608, 356)
        Me.txtKazeiUriageKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8.Name = "txtKazeiUriageKingaku8"
        Me.txtKazeiUriageKingaku8.ReadOnly = True
        Me.txtKazeiUriageKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku8.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8.TabIndex = 7
        Me.txtKazeiUriageKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku8.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine10.Location = New System.Drawing.Point(599, 344)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine10.TabIndex = 49
        Me.JalnorexLine10.TabStop = False
        '
        'txtKazeiUriageKingaku7
        '
        Me.txtKazeiUriageKingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku7.Location = New System.Drawing.Point(608, 307)
        Me.txtKazeiUriageKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7.Name = "txtKazeiUriageKingaku7"
        Me.txtKazeiUriageKingaku7.ReadOnly = True
        Me.txtKazeiUriageKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku7.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7.TabIndex = 6
        Me.txtKazeiUriageKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku7.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine11.Location = New System.Drawing.Point(599, 295)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine11.TabIndex = 50
        Me.JalnorexLine11.TabStop = False
        '
        'txtKazeiUriageKingaku5
        '
        Me.txtKazeiUriageKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku5.Location = New System.Drawing.Point(608, 209)
        Me.txtKazeiUriageKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku5.Name = "txtKazeiUriageKingaku5"
        Me.txtKazeiUriageKingaku5.ReadOnly = True
        Me.txtKazeiUriageKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku5.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5.TabIndex = 4
        Me.txtKazeiUriageKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku5.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine13.Location = New System.Drawing.Point(599, 197)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine13.TabIndex = 52
        Me.JalnorexLine13.TabStop = False
        '
        'txtKazeiUriageKingaku4
        '
        Me.txtKazeiUriageKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku4.Location = New System.Drawing.Point(608, 162)
        Me.txtKazeiUriageKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku4.Name = "txtKazeiUriageKingaku4"
        Me.txtKazeiUriageKingaku4.ReadOnly = True
        Me.txtKazeiUriageKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku4.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4.TabIndex = 3
        Me.txtKazeiUriageKingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku4.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine6.Location = New System.Drawing.Point(599, 148)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine6.TabIndex = 45
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Slush
        Me.JalnorexLine43.Location = New System.Drawing.Point(29, 936)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(747, 60)
        Me.JalnorexLine43.TabIndex = 556
        Me.JalnorexLine43.TabStop = False
        '
        'lblKazeiUriageKingaku1_No
        '
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku1_No.Appearance = Appearance121
        Me.lblKazeiUriageKingaku1_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1_No.Location = New System.Drawing.Point(568, 0)
        Me.lblKazeiUriageKingaku1_No.Name = "lblKazeiUriageKingaku1_No"
        Me.lblKazeiUriageKingaku1_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku1_No.TabIndex = 25
        Me.lblKazeiUriageKingaku1_No.Text = "①"
        '
        'lblKazeiUriageKingaku2_No
        '
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku2_No.Appearance = Appearance122
        Me.lblKazeiUriageKingaku2_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku2_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2_No.Location = New System.Drawing.Point(568, 50)
        Me.lblKazeiUriageKingaku2_No.Name = "lblKazeiUriageKingaku2_No"
        Me.lblKazeiUriageKingaku2_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku2_No.TabIndex = 27
        Me.lblKazeiUriageKingaku2_No.Text = "②"
        '
        'lblKazeiUriageKingaku3_No
        '
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku3_No.Appearance = Appearance123
        Me.lblKazeiUriageKingaku3_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku3_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku3_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku3_No.Location = New System.Drawing.Point(568, 99)
        Me.lblKazeiUriageKingaku3_No.Name = "lblKazeiUriageKingaku3_No"
        Me.lblKazeiUriageKingaku3_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku3_No.TabIndex = 26
        Me.lblKazeiUriageKingaku3_No.Text = "③"
        '
        'lblKazeiUriageKingaku4_No
        '
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku4_No.Appearance = Appearance124
        Me.lblKazeiUriageKingaku4_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku4_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku4_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku4_No.Location = New System.Drawing.Point(568, 148)
        Me.lblKazeiUriageKingaku4_No.Name = "lblKazeiUriageKingaku4_No"
        Me.lblKazeiUriageKingaku4_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku4_No.TabIndex = 32
        Me.lblKazeiUriageKingaku4_No.Text = "④"
        '
        'lblKazeiUriageKingaku5_No
        '
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku5_No.Appearance = Appearance125
        Me.lblKazeiUriageKingaku5_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageKingaku5_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5_No.Location = New System.Drawing.Point(568, 197)
        Me.lblKazeiUriageKingaku5_No.Name = "lblKazeiUriageKingaku5_No"
        Me.lblKazeiUriageKingaku5_No.Size = New System.Drawing.Size(32, 50)
        Me.lblKazeiUriageKingaku5_No.TabIndex = 31
        Me.lblKazeiUriageKingaku5_No.Text = "⑤"
        '
        'lblKazeiUriageKingaku6_No
        '
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku6_No.Appearance = Appearance126
        Me.lblKazeiUriageKingaku6_No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6_No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    End Sub

#End Region

End Class
