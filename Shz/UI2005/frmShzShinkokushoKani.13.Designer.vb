Partial Public Class frmShzShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        'lblSankoJiko
        '
        Appearance167.BorderColor = System.Drawing.Color.Black
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblSankoJiko.Appearance = Appearance167
        Me.lblSankoJiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSankoJiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSankoJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSankoJiko.Location = New System.Drawing.Point(5, 119)
        Me.lblSankoJiko.Name = "lblSankoJiko"
        Me.lblSankoJiko.Size = New System.Drawing.Size(28, 232)
        Me.lblSankoJiko.TabIndex = 1228
        Me.lblSankoJiko.Text = "参" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'JalnorexLabel124
        '
        Appearance168.BorderColor = System.Drawing.Color.Black
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.JalnorexLabel124.Appearance = Appearance168
        Me.JalnorexLabel124.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel124.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel124.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel124.Location = New System.Drawing.Point(216, 90)
        Me.JalnorexLabel124.Name = "JalnorexLabel124"
        Me.JalnorexLabel124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel124.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel124.TabIndex = 1226
        '
        'lblFukijiko
        '
        Appearance169.BorderColor = System.Drawing.Color.Black
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblFukijiko.Appearance = Appearance169
        Me.lblFukijiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukijiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukijiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukijiko.Location = New System.Drawing.Point(5, 3)
        Me.lblFukijiko.Name = "lblFukijiko"
        Me.lblFukijiko.Size = New System.Drawing.Size(28, 117)
        Me.lblFukijiko.TabIndex = 1219
        Me.lblFukijiko.Text = "付" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblBango30
        '
        Appearance170.BorderColor = System.Drawing.Color.Black
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblBango30.Appearance = Appearance170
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
        'lblShohizeigakukeisanTokurei
        '
        Appearance171.BorderColor = System.Drawing.Color.Black
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblShohizeigakukeisanTokurei.Appearance = Appearance171
        Me.lblShohizeigakukeisanTokurei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeigakukeisanTokurei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigakukeisanTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigakukeisanTokurei.JustifyPaddingLeft = 10
        Me.lblShohizeigakukeisanTokurei.JustifyPaddingRight = 10
        Me.lblShohizeigakukeisanTokurei.Location = New System.Drawing.Point(32, 119)
        Me.lblShohizeigakukeisanTokurei.Name = "lblShohizeigakukeisanTokurei"
        Me.lblShohizeigakukeisanTokurei.Size = New System.Drawing.Size(185, 30)
        Me.lblShohizeigakukeisanTokurei.TabIndex = 1215
        Me.lblShohizeigakukeisanTokurei.Text = "課税標準額に対する消費" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税額の計算の特例の適用"
        '
        'lblBango29
        '
        Appearance172.BorderColor = System.Drawing.Color.Black
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblBango29.Appearance = Appearance172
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
        'lblGenkinshugiKaikei
        '
        Appearance173.BorderColor = System.Drawing.Color.Black
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblGenkinshugiKaikei.Appearance = Appearance173
        Me.lblGenkinshugiKaikei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinshugiKaikei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinshugiKaikei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinshugiKaikei.JustifyFull = True
        Me.lblGenkinshugiKaikei.JustifyPaddingLeft = 10
        Me.lblGenkinshugiKaikei.JustifyPaddingRight = 10
        Me.lblGenkinshugiKaikei.Location = New System.Drawing.Point(32, 90)
        Me.lblGenkinshugiKaikei.Name = "lblGenkinshugiKaikei"
        Me.lblGenkinshugiKaikei.Size = New System.Drawing.Size(185, 30)
        Me.lblGenkinshugiKaikei.TabIndex = 1210
        Me.lblGenkinshugiKaikei.Text = "現金主義会計の適用"
        '
        'lblBango28
        '
        Appearance174.BorderColor = System.Drawing.Color.Black
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblBango28.Appearance = Appearance174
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
        'lblKojisinkoKijun
        '
        Appearance175.BorderColor = System.Drawing.Color.Black
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblKojisinkoKijun.Appearance = Appearance175
        Me.lblKojisinkoKijun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojisinkoKijun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojisinkoKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojisinkoKijun.JustifyFull = True
        Me.lblKojisinkoKijun.JustifyPaddingLeft = 10
        Me.lblKojisinkoKijun.JustifyPaddingRight = 10
        Me.lblKojisinkoKijun.Location = New System.Drawing.Point(32, 61)
        Me.lblKojisinkoKijun.Name = "lblKojisinkoKijun"
        Me.lblKojisinkoKijun.Size = New System.Drawing.Size(185, 30)
        Me.lblKojisinkoKijun.TabIndex = 1206
        Me.lblKojisinkoKijun.Text = "工事進行基準の適用"
        '
        'lblBango27
        '
        Appearance176.BorderColor = System.Drawing.Color.Black
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblBango27.Appearance = Appearance176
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
        'lblNobebaraiKijun
        '
        Appearance177.BorderColor = System.Drawing.Color.Black
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun.Appearance = Appearance177
        Me.lblNobebaraiKijun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun.JustifyFull = True
        Me.lblNobebaraiKijun.JustifyPaddingLeft = 10
        Me.lblNobebaraiKijun.JustifyPaddingRight = 10
        Me.lblNobebaraiKijun.Location = New System.Drawing.Point(32, 32)
        Me.lblNobebaraiKijun.Name = "lblNobebaraiKijun"
        Me.lblNobebaraiKijun.Size = New System.Drawing.Size(185, 30)
        Me.lblNobebaraiKijun.TabIndex = 1202
        Me.lblNobebaraiKijun.Text = "延払基準等の適用"
        '
        'lblBango26
        '
        Appearance178.BorderColor = System.Drawing.Color.Black
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = Appearance178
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
        'lblKappuKijun
        '
        Appearance179.BorderColor = System.Drawing.Color.Black
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblKappuKijun.Appearance = Appearance179
        Me.lblKappuKijun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun.JustifyFull = True
        Me.lblKappuKijun.JustifyPaddingLeft = 10
        Me.lblKappuKijun.JustifyPaddingRight = 10
        Me.lblKappuKijun.Location = New System.Drawing.Point(32, 3)
        Me.lblKappuKijun.Name = "lblKappuKijun"
        Me.lblKappuKijun.Size = New System.Drawing.Size(185, 30)
        Me.lblKappuKijun.TabIndex = 1198
        Me.lblKappuKijun.Text = "割賦基準の適用"
        '
        'lblSenen1
        '
        Appearance180.BorderColor = System.Drawing.Color.Black
        Appearance180.TextHAlignAsString = "Right"
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblSenen1.Appearance = Appearance180
        Me.lblSenen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenen1.JustifyPaddingLeft = 10
        Me.lblSenen1.JustifyPaddingRight = 10
        Me.lblSenen1.Location = New System.Drawing.Point(166, 350)
        Me.lblSenen1.Name = "lblSenen1"
        Me.lblSenen1.Size = New System.Drawing.Size(184, 26)
        Me.lblSenen1.TabIndex = 1251
        Me.lblSenen1.Text = "千円"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double_Bottom_Right
        Me.JalnorexLine25.Location = New System.Drawing.Point(31, 500)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(319, 36)
        Me.JalnorexLine25.TabIndex = 1278
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLabel54
        '
        Appearance182.BorderColor = System.Drawing.Color.Black
        Appearance182.TextVAlignAsString = "Middle"
        Me.JalnorexLabel54.Appearance = Appearance182
        Me.JalnorexLabel54.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel54.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel54.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel54.JustifyPaddingLeft = 5
        Me.JalnorexLabel54.JustifyPaddingRight = 5
        Me.JalnorexLabel54.Location = New System.Drawing.Point(146, 566)
        Me.JalnorexLabel54.Name = "JalnorexLabel54"
        Me.JalnorexLabel54.Size = New System.Drawing.Size(204, 30)
        Me.JalnorexLabel54.TabIndex = 38
        '
        'chkKappuKijunMuko
        '
        Appearance183.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance183.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance183.FontData.SizeInPoints = 11.0!
        Appearance183.TextHAlignAsString = "Right"
        Appearance183.TextVAlignAsString = "Middle"
        Me.chkKappuKijunMuko.Appearance = Appearance183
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
        Appearance184.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance184.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance184.FontData.SizeInPoints = 11.0!
        Appearance184.TextHAlignAsString = "Right"
        Appearance184.TextVAlignAsString = "Middle"
        Me.chkKappuKijunYuko.Appearance = Appearance184
        Me.chkKappuKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.Location = New System.Drawing.Point(228, 8)
        Me.chkKappuKijunYuko.Name = "chkKappuKijunYuko"
        Me.chkKappuKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunYuko.TabIndex = 0
        Me.chkKappuKijunYuko.Text = "有"
        '
        'JalnorexLabel49
        '
        Appearance185.BorderColor = System.Drawing.Color.Black
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        Me.JalnorexLabel49.Appearance = Appearance185
        Me.JalnorexLabel49.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel49.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel49.Location = New System.Drawing.Point(216, 3)
        Me.JalnorexLabel49.Name = "JalnorexLabel49"
        Me.JalnorexLabel49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel49.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel49.TabIndex = 1369
        '
        'JalnorexLabel119
        '
        Appearance192.BorderColor = System.Drawing.Color.Black
        Appearance192.TextHAlignAsString = "Center"
        Appearance192.TextVAlignAsString = "Middle"
        Me.JalnorexLabel119.Appearance = Appearance192
        Me.JalnorexLabel119.BackColorInternal = System.Drawing.SystemColors.Control
        Me.JalnorexLabel119.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel119.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel119.Location = New System.Drawing.Point(216, 61)
        Me.JalnorexLabel119.Name = "JalnorexLabel119"
        Me.JalnorexLabel119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel119.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel119.TabIndex = 1224
        '
        'JalnorexLabel114
        '
        Appearance181.BorderColor = System.Drawing.Color.Black
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.JalnorexLabel114.Appearance = Appearance181
        Me.JalnorexLabel114.BackColorInternal = System.Drawing.SystemColors.Control
        Me.JalnorexLabel114.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel114.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel114.Location = New System.Drawing.Point(216, 32)
        Me.JalnorexLabel114.Name = "JalnorexLabel114"
        Me.JalnorexLabel114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel114.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel114.TabIndex = 1222
        '
        'JalnorexLabel131
        '
        Appearance186.BorderColor = System.Drawing.Color.Black
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.JalnorexLabel131.Appearance = Appearance186
        Me.JalnorexLabel131.BackColorInternal = System.Drawing.SystemColors.Control
        Me.JalnorexLabel131.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel131.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel131.Location = New System.Drawing.Point(216, 119)
        Me.JalnorexLabel131.Name = "JalnorexLabel131"
        Me.JalnorexLabel131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel131.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel131.TabIndex = 1216
        '
        'JalnorexLabel24
        '
        Appearance187.BorderColor = System.Drawing.Color.Black
        Appearance187.TextHAlignAsString = "Center"
        Appearance187.TextVAlignAsString = "Middle"
        Me.JalnorexLabel24.Appearance = Appearance187
        Me.JalnorexLabel24.BackColorInternal = System.Drawing.SystemColors.Control
        Me.JalnorexLabel24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel24.Location = New System.Drawing.Point(216, 90)
        Me.JalnorexLabel24.Name = "JalnorexLabel24"
        Me.JalnorexLabel24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel24.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel24.TabIndex = 1415
        '
        'JalnorexLabel110
        '
        Appearance193.BorderColor = System.Drawing.Color.Black
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.JalnorexLabel110.Appearance = Appearance193
        Me.JalnorexLabel110.BackColorInternal = System.Drawing.SystemColors.Control
        Me.JalnorexLabel110.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel110.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel110.Location = New System.Drawing.Point(216, 3)
        Me.JalnorexLabel110.Name = "JalnorexLabel110"
        Me.JalnorexLabel110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel110.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel110.TabIndex = 1220
        '
        'chkTokureikeisanMuko
        '
        Appearance194.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance194.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance194.FontData.SizeInPoints = 11.0!
        Appearance194.TextHAlignAsString = "Right"
        Appearance194.TextVAlignAsString = "Middle"
        Me.chkTokureikeisanMuko.Appearance = Appearance194
        Me.chkTokureikeisanMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureikeisanMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureikeisanMuko.Location = New System.Drawing.Point(294, 326)
        Me.chkTokureikeisanMuko.Name = "chkTokureikeisanMuko"
        Me.chkTokureikeisanMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureikeisanMuko.TabIndex = 22
        Me.chkTokureikeisanMuko.Text = "無"
        '
        'chkTokureikeisanYuko
        '
        Appearance195.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance195.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance195.FontData.SizeInPoints = 11.0!
        Appearance195.TextHAlignAsString = "Right"
        Appearance195.TextVAlignAsString = "Middle"
        Me.chkTokureikeisanYuko.Appearance = Appearance195
        Me.chkTokureikeisanYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureikeisanYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureikeisanYuko.Location = New System.Drawing.Point(228, 326)
        Me.chkTokureikeisanYuko.Name = "chkTokureikeisanYuko"
        Me.chkTokureikeisanYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureikeisanYuko.TabIndex = 21
        Me.chkTokureikeisanYuko.Text = "有"
        '
        'JalnorexLabel52
        '
        Appearance196.BorderColor = System.Drawing.Color.Black
        Appearance196.TextHAlignAsString = "Center"
        Appearance196.TextVAlignAsString = "Middle"
        Me.JalnorexLabel52.Appearance = Appearance196
        Me.JalnorexLabel52.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel52.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel52.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel52.Location = New System.Drawing.Point(216, 321)
        Me.JalnorexLabel52.Name = "JalnorexLabel52"
        Me.JalnorexLabel52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel52.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel52.TabIndex = 1383
        '
        'JalnorexLabel48
        '
        Appearance197.BorderColor = System.Drawing.Color.Black
        Appearance197.TextHAlignAsString = "Center"
        Appearance197.TextVAlignAsString = "Middle"
        Me.JalnorexLabel48.Appearance = Appearance197
        Me.JalnorexLabel48.BackColorInternal = System.Drawing.SystemColors.Control
        Me.JalnorexLabel48.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel48.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel48.Location = New System.Drawing.Point(216, 321)
        Me.JalnorexLabel48.Name = "JalnorexLabel48"
        Me.JalnorexLabel48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel48.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel48.TabIndex = 1337
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double_Bottom_Right
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(373, 647)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.txtHenkanTaika)
        Me.JalnorexPanel2.Controls.Add(Me.txtTyukannofuKanpuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtSasihikizeigaku2)
        Me.JalnorexPanel2.Controls.Add(Me.txtNozeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtNofuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtSasihikinofuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtSasihikinofuzeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtKijunkikanUriagedaka)
        Me.JalnorexPanel2.Controls.Add(Me.lblKijunkikanUriagedaka)
        Me.JalnorexPanel2.Controls.Add(Me.lblKazeikikanUriagedaka)
        Me.JalnorexPanel2.Controls.Add(Me.txtTyukannofuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtTyukannofukanpuzeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtNofuzeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtTyukannozeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtSasihikizeigaku1)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine44)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine43)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine42)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine41)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine40)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine39)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine38)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine37)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine36)
        Me.JalnorexPanel2.Controls.Add(Me.txtKazeihyojungaku)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine30)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel25)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel24)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango24)
        Me.JalnorexPanel2.Controls.Add(Me.lblSasihikinofuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblKikakuteiJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango23)
        Me.JalnorexPanel2.Controls.Add(Me.txtKikakuteiJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblShuseiSinkoku2)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine19)
        Me.JalnorexPanel2.Controls.Add(Me.lblNo21_3)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel23)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango22)
        Me.JalnorexPanel2.Controls.Add(Me.lblTyukannofuKanpuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine18)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel22)
        Me.JalnorexPanel2.Controls.Add(Me.lblNo21_2)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango21)
        Me.JalnorexPanel2.Controls.Add(Me.lblNofuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel21)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango20)
        Me.JalnorexPanel2.Controls.Add(Me.lblTyukannofuJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango19)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel20)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango18)
        Me.JalnorexPanel2.Controls.Add(Me.txtKanpugaku)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel19)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine16)
        Me.JalnorexPanel2.Controls.Add(Me.lblNozeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblKanpugaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblJotoWarigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango17)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel18)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango16)
        Me.JalnorexPanel2.Controls.Add(Me.txtKojofusokukanpuzeigaku2)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel17)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine15)
        Me.JalnorexPanel2.Controls.Add(Me.lblSasihikizeigaku2)
        Me.JalnorexPanel2.Controls.Add(Me.lblKojofusokukanpuzeigaku2)
        Me.JalnorexPanel2.Controls.Add(Me.lblTihoShohizeiKazeihyojun)
        Me.JalnorexPanel2.Controls.Add(Me.lblTihoSyohizeiKeisan)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango15)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel16)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine14)
        Me.JalnorexPanel2.Controls.Add(Me.txtKazeikikanUriagedaka)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango14)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel15)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine13)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango13)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel14)
        Me.JalnorexPanel2.Controls.Add(Me.lblSasihikinofuzeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblKikakuteizeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango12)
        Me.JalnorexPanel2.Controls.Add(Me.txtKikakuteizeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel13)
        Me.JalnorexPanel2.Controls.Add(Me.lblShuseiSinkoku1)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine12)
        Me.JalnorexPanel2.Controls.Add(Me.lblKeta)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango11)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel12)
        Me.JalnorexPanel2.Controls.Add(Me.lblTyukannofukanpuzeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango10)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel11)
        Me.JalnorexPanel2.Controls.Add(Me.lblNofuzeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango9)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel10)
        Me.JalnorexPanel2.Controls.Add(Me.lblTyukannozeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango8)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel9)
        Me.JalnorexPanel2.Controls.Add(Me.lblSasihikizeigaku1)
        Me.JalnorexPanel2.Controls.Add(Me.txtKojotaishoSirezeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtKojokadaityoseizeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.txtShohizeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango7)
        Me.JalnorexPanel2.Controls.Add(Me.txtKojofusokukanpuzeigaku1)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel8)
        Me.JalnorexPanel2.Controls.Add(Me.lblKojofusokukanpuzeigaku1)
        Me.JalnorexPanel2.Controls.Add(Me.txtKojozeigakuShokei)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel7)
        Me.JalnorexPanel2.Controls.Add(Me.lblKojozeigakuShokei)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango6)
        Me.JalnorexPanel2.Controls.Add(Me.txtKasidaore)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel6)
        Me.JalnorexPanel2.Controls.Add(Me.lblKasidaore)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango5)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel5)
        Me.JalnorexPanel2.Controls.Add(Me.lblHenkanTaika)
        Me.JalnorexPanel2.Controls.Add(Me.lblKojozeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango4)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel4)
        Me.JalnorexPanel2.Controls.Add(Me.lblKojotaishoSirezeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango3)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel3)
        Me.JalnorexPanel2.Controls.Add(Me.lblKojokadaityoseizeigaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango2)
        Me.JalnorexPanel2.Controls.Add(Me.RowNumberLabel2)
        Me.JalnorexPanel2.Controls.Add(Me.lblShohizeigaku1)
        Me.JalnorexPanel2.Controls.Add(Me.lblBango1)

    End Sub

End Class
