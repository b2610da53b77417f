Partial Class frmShzV272ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKazeiUriagedaka
        '
        Appearance115.BorderColor = System.Drawing.Color.Black
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblKazeiUriagedaka.Appearance = Appearance115
        Me.lblKazeiUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagedaka.JustifyPaddingLeft = 10
        Me.lblKazeiUriagedaka.JustifyPaddingRight = 10
        Me.lblKazeiUriagedaka.Location = New System.Drawing.Point(96, 148)
        Me.lblKazeiUriagedaka.Name = "lblKazeiUriagedaka"
        Me.lblKazeiUriagedaka.Size = New System.Drawing.Size(164, 31)
        Me.lblKazeiUriagedaka.TabIndex = 1294
        Me.lblKazeiUriagedaka.Text = "課　税　売　上　高 　(免税売上高を除く)"
        '
        'lblKbn
        '
        Appearance112.BorderColor = System.Drawing.Color.Black
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance112
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.Location = New System.Drawing.Point(51, 148)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKbn.Size = New System.Drawing.Size(46, 30)
        Me.lblKbn.TabIndex = 1293
        Me.lblKbn.Text = "区分"
        '
        'lblJigyoKbn
        '
        Appearance113.BorderColor = System.Drawing.Color.Black
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblJigyoKbn.Appearance = Appearance113
        Me.lblJigyoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKbn.Location = New System.Drawing.Point(30, 148)
        Me.lblJigyoKbn.Name = "lblJigyoKbn"
        Me.lblJigyoKbn.Size = New System.Drawing.Size(22, 174)
        Me.lblJigyoKbn.TabIndex = 1292
        Me.lblJigyoKbn.Text = "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeS
        Me.JalnorexLine26.Location = New System.Drawing.Point(207, 588)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(143, 32)
        Me.JalnorexLine26.TabIndex = 1282
        Me.JalnorexLine26.TabStop = False
        '
        'lblKozaBango
        '
        Appearance103.BorderColor = System.Drawing.Color.Black
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = Appearance103
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaBango.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.JustifyPaddingLeft = 5
        Me.lblKozaBango.JustifyPaddingRight = 5
        Me.lblKozaBango.Location = New System.Drawing.Point(146, 588)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(62, 32)
        Me.lblKozaBango.TabIndex = 1281
        Me.lblKozaBango.Text = "口座番号"
        '
        'lblSankoJiko
        '
        Appearance109.BorderColor = System.Drawing.Color.Black
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblSankoJiko.Appearance = Appearance109
        Me.lblSankoJiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSankoJiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSankoJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSankoJiko.Location = New System.Drawing.Point(5, 119)
        Me.lblSankoJiko.Name = "lblSankoJiko"
        Me.lblSankoJiko.Size = New System.Drawing.Size(26, 232)
        Me.lblSankoJiko.TabIndex = 1228
        Me.lblSankoJiko.Text = "参" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblGenkinShugi2
        '
        Appearance110.BorderColor = System.Drawing.Color.Black
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi2.Appearance = Appearance110
        Me.lblGenkinShugi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi2.Location = New System.Drawing.Point(216, 90)
        Me.lblGenkinShugi2.Name = "lblGenkinShugi2"
        Me.lblGenkinShugi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkinShugi2.Size = New System.Drawing.Size(134, 30)
        Me.lblGenkinShugi2.TabIndex = 1226
        '
        'lblFukijiko
        '
        Appearance118.BorderColor = System.Drawing.Color.Black
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblFukijiko.Appearance = Appearance118
        Me.lblFukijiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukijiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukijiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukijiko.Location = New System.Drawing.Point(5, 3)
        Me.lblFukijiko.Name = "lblFukijiko"
        Me.lblFukijiko.Size = New System.Drawing.Size(26, 117)
        Me.lblFukijiko.TabIndex = 1219
        Me.lblFukijiko.Text = "付" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblBango30
        '
        Appearance114.BorderColor = System.Drawing.Color.Black
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblBango30.Appearance = Appearance114
        Me.lblBango30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango30.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango30.Location = New System.Drawing.Point(349, 119)
        Me.lblBango30.Name = "lblBango30"
        Me.lblBango30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango30.Size = New System.Drawing.Size(25, 30)
        Me.lblBango30.TabIndex = 10
        Me.lblBango30.Text = "35"
        '
        'lblBango29
        '
        Appearance111.BorderColor = System.Drawing.Color.Black
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblBango29.Appearance = Appearance111
        Me.lblBango29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango29.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango29.Location = New System.Drawing.Point(349, 90)
        Me.lblBango29.Name = "lblBango29"
        Me.lblBango29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango29.Size = New System.Drawing.Size(25, 30)
        Me.lblBango29.TabIndex = 1213
        Me.lblBango29.Text = "34"
        '
        'lblGenkinShugi1
        '
        Appearance107.BorderColor = System.Drawing.Color.Black
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi1.Appearance = Appearance107
        Me.lblGenkinShugi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi1.JustifyFull = True
        Me.lblGenkinShugi1.JustifyPaddingLeft = 10
        Me.lblGenkinShugi1.JustifyPaddingRight = 10
        Me.lblGenkinShugi1.Location = New System.Drawing.Point(30, 90)
        Me.lblGenkinShugi1.Name = "lblGenkinShugi1"
        Me.lblGenkinShugi1.Size = New System.Drawing.Size(187, 30)
        Me.lblGenkinShugi1.TabIndex = 1210
        Me.lblGenkinShugi1.Text = "現金主義会計の適用"
        '
        'lblBango28
        '
        Appearance106.BorderColor = System.Drawing.Color.Black
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblBango28.Appearance = Appearance106
        Me.lblBango28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango28.Location = New System.Drawing.Point(349, 61)
        Me.lblBango28.Name = "lblBango28"
        Me.lblBango28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango28.Size = New System.Drawing.Size(25, 30)
        Me.lblBango28.TabIndex = 1
        Me.lblBango28.Text = "33"
        '
        'lblKojiShinkoKijun1
        '
        Appearance119.BorderColor = System.Drawing.Color.Black
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun1.Appearance = Appearance119
        Me.lblKojiShinkoKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun1.JustifyFull = True
        Me.lblKojiShinkoKijun1.JustifyPaddingLeft = 10
        Me.lblKojiShinkoKijun1.JustifyPaddingRight = 10
        Me.lblKojiShinkoKijun1.Location = New System.Drawing.Point(30, 61)
        Me.lblKojiShinkoKijun1.Name = "lblKojiShinkoKijun1"
        Me.lblKojiShinkoKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblKojiShinkoKijun1.TabIndex = 1206
        Me.lblKojiShinkoKijun1.Text = "工事進行基準の適用"
        '
        'lblBango27
        '
        Appearance117.BorderColor = System.Drawing.Color.Black
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblBango27.Appearance = Appearance117
        Me.lblBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango27.Location = New System.Drawing.Point(349, 32)
        Me.lblBango27.Name = "lblBango27"
        Me.lblBango27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango27.Size = New System.Drawing.Size(25, 30)
        Me.lblBango27.TabIndex = 1205
        Me.lblBango27.Text = "32"
        '
        'lblNobebaraiKijun1
        '
        Appearance105.BorderColor = System.Drawing.Color.Black
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun1.Appearance = Appearance105
        Me.lblNobebaraiKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun1.JustifyFull = True
        Me.lblNobebaraiKijun1.JustifyPaddingLeft = 10
        Me.lblNobebaraiKijun1.JustifyPaddingRight = 10
        Me.lblNobebaraiKijun1.Location = New System.Drawing.Point(30, 32)
        Me.lblNobebaraiKijun1.Name = "lblNobebaraiKijun1"
        Me.lblNobebaraiKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblNobebaraiKijun1.TabIndex = 1202
        Me.lblNobebaraiKijun1.Text = "延払基準等の適用"
        '
        'lblBango26
        '
        Appearance104.BorderColor = System.Drawing.Color.Black
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = Appearance104
        Me.lblBango26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango26.Location = New System.Drawing.Point(349, 3)
        Me.lblBango26.Name = "lblBango26"
        Me.lblBango26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango26.Size = New System.Drawing.Size(25, 30)
        Me.lblBango26.TabIndex = 0
        Me.lblBango26.Text = "31"
        '
        'lblKappuKijun1
        '
        Appearance120.BorderColor = System.Drawing.Color.Black
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblKappuKijun1.Appearance = Appearance120
        Me.lblKappuKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun1.JustifyFull = True
        Me.lblKappuKijun1.JustifyPaddingLeft = 10
        Me.lblKappuKijun1.JustifyPaddingRight = 10
        Me.lblKappuKijun1.Location = New System.Drawing.Point(30, 3)
        Me.lblKappuKijun1.Name = "lblKappuKijun1"
        Me.lblKappuKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblKappuKijun1.TabIndex = 1198
        Me.lblKappuKijun1.Text = "割賦基準の適用"
        '
        'lblYokinNo2
        '
        Appearance116.BorderColor = System.Drawing.Color.Black
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblYokinNo2.Appearance = Appearance116
        Me.lblYokinNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo2.JustifyPaddingLeft = 5
        Me.lblYokinNo2.JustifyPaddingRight = 5
        Me.lblYokinNo2.Location = New System.Drawing.Point(146, 619)
        Me.lblYokinNo2.Name = "lblYokinNo2"
        Me.lblYokinNo2.Size = New System.Drawing.Size(204, 29)
        Me.lblYokinNo2.TabIndex = 38
        '
        'chkKappuKijunMuko
        '
        Appearance108.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance108.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance108.FontData.SizeInPoints = 11.0!
        Appearance108.TextHAlignAsString = "Right"
        Appearance108.TextVAlignAsString = "Middle"
        Me.chkKappuKijunMuko.Appearance = Appearance108
        Me.chkKappuKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.Location = New System.Drawing.Point(295, 8)
        Me.chkKappuKijunMuko.Name = "chkKappuKijunMuko"
        Me.chkKappuKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunMuko.TabIndex = 1
        Me.chkKappuKijunMuko.Text = "無"
        '
        'chkKappuKijunYuko
        '
        Appearance121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance121.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance121.FontData.SizeInPoints = 11.0!
        Appearance121.TextHAlignAsString = "Right"
        Appearance121.TextVAlignAsString = "Middle"
        Me.chkKappuKijunYuko.Appearance = Appearance121
        Me.chkKappuKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.Location = New System.Drawing.Point(228, 8)
        Me.chkKappuKijunYuko.Name = "chkKappuKijunYuko"
        Me.chkKappuKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunYuko.TabIndex = 0
        Me.chkKappuKijunYuko.Text = "有"
        '
        'lblKappuKijun2
        '
        Appearance122.BorderColor = System.Drawing.Color.Black
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblKappuKijun2.Appearance = Appearance122
        Me.lblKappuKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun2.Location = New System.Drawing.Point(216, 3)
        Me.lblKappuKijun2.Name = "lblKappuKijun2"
        Me.lblKappuKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKappuKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKappuKijun2.TabIndex = 1369
        '
        'lblTokurei3
        '
        Appearance123.BorderColor = System.Drawing.Color.Black
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblTokurei3.Appearance = Appearance123
        Me.lblTokurei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokurei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei3.Location = New System.Drawing.Point(216, 119)
        Me.lblTokurei3.Name = "lblTokurei3"
        Me.lblTokurei3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokurei3.Size = New System.Drawing.Size(134, 30)
        Me.lblTokurei3.TabIndex = 1216
        '
        'chkTokureitekiyoMuko
        '
        Appearance124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance124.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance124.FontData.SizeInPoints = 11.0!
        Appearance124.TextHAlignAsString = "Right"
        Appearance124.TextVAlignAsString = "Middle"
        Me.chkTokureitekiyoMuko.Appearance = Appearance124
        Me.chkTokureitekiyoMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoMuko.Location = New System.Drawing.Point(294, 326)
        Me.chkTokureitekiyoMuko.Name = "chkTokureitekiyoMuko"
        Me.chkTokureitekiyoMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureitekiyoMuko.TabIndex = 23
        Me.chkTokureitekiyoMuko.Text = "無"
        '
        'chkTokureitekiyoYuko
        '
        Appearance125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance125.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance125.FontData.SizeInPoints = 11.0!
        Appearance125.TextHAlignAsString = "Right"
        Appearance125.TextVAlignAsString = "Middle"
        Me.chkTokureitekiyoYuko.Appearance = Appearance125
        Me.chkTokureitekiyoYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.Location = New System.Drawing.Point(228, 326)
        Me.chkTokureitekiyoYuko.Name = "chkTokureitekiyoYuko"
        Me.chkTokureitekiyoYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureitekiyoYuko.TabIndex = 22
        Me.chkTokureitekiyoYuko.Text = "有"
        '
        'lblTokureitekiyo2
        '
        Appearance126.BorderColor = System.Drawing.Color.Black
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo2.Appearance = Appearance126
        Me.lblTokureitekiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureitekiyo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureitekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureitekiyo2.Location = New System.Drawing.Point(216, 321)
        Me.lblTokureitekiyo2.Name = "lblTokureitekiyo2"
        Me.lblTokureitekiyo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokureitekiyo2.Size = New System.Drawing.Size(134, 30)
        Me.lblTokureitekiyo2.TabIndex = 1383
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeS
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(373, 700)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine79)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku6)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine69)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine68)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine67)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku18)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku17)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku5)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku23)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku20)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku22)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku25)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku14)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku16x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku15x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku21)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku12)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku11)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku10)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine44)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine43)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine42)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine41)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine40)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine39)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine38)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine37)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine36)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine30)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku25x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku24x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango24)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango23)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku24)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango22)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine18)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango21)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku21x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango20)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku21x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango19)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku20x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango18)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku19)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku19x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku20x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku19x1)
        Me.pnlLeft1.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlLeft1.Controls.Add(Me.lblBango17)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku18x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku17x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku18x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku17x1)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKazeihyojun)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku16x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku15)
        Me.pnlLeft1.Controls.Add(Me.lblBango14)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku15x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft1.Controls.Add(Me.lblBango13)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku14x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku14x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku13x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango12)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku13x2)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblBango11)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku12x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango10)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku11x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango9)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku10x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango8)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku9x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku2)
        Me.pnlLeft1.Controls.Add(Me.lblBango7)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku8x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku7x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango6)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku6x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku6x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango5)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x3)
        Me.pnlLeft1.Controls.Add(Me.DeductionTaxLabel)
        Me.pnlLeft1.Controls.Add(Me.lblBango4)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku4x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku4x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku3x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku3x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku2x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku2x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku1x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku1x1)
        Me.pnlLeft1.Controls.Add(Me.lblShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine10)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine56)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine17)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine20)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine21)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine33)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine34)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine35)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine22)
        Me.pnlLeft1.Location = New System.Drawing.Point(8, 467)
        Me.pnlLeft1.Name = "pnlLeft1"
        Me.pnlLeft1.Size = New System.Drawing.Size(415, 756)
        Me.pnlLeft1.TabIndex = 7
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeS
        Me.JalnorexLine79.Location = New System.Drawing.Point(384, 438)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(25, 25)
        Me.JalnorexLine79.TabIndex = 1364
        Me.JalnorexLine79.TabStop = False
        '
        'txtKaniKingaku6
        '
        Me.txtKaniKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    End Sub

End Class
