Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblBango28
        '
        appearance196.BorderColor = System.Drawing.Color.Black
        appearance196.TextHAlignAsString = "Center"
        appearance196.TextVAlignAsString = "Middle"
        Me.lblBango28.Appearance = appearance196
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
        appearance197.BorderColor = System.Drawing.Color.Black
        appearance197.TextHAlignAsString = "Center"
        appearance197.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun1.Appearance = appearance197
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
        appearance198.BorderColor = System.Drawing.Color.Black
        appearance198.TextHAlignAsString = "Center"
        appearance198.TextVAlignAsString = "Middle"
        Me.lblBango27.Appearance = appearance198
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
        appearance199.BorderColor = System.Drawing.Color.Black
        appearance199.TextHAlignAsString = "Center"
        appearance199.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun1.Appearance = appearance199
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
        appearance207.BorderColor = System.Drawing.Color.Black
        appearance207.TextHAlignAsString = "Center"
        appearance207.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = appearance207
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
        appearance200.BorderColor = System.Drawing.Color.Black
        appearance200.TextHAlignAsString = "Center"
        appearance200.TextVAlignAsString = "Middle"
        Me.lblKappuKijun1.Appearance = appearance200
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
        appearance201.BorderColor = System.Drawing.Color.Black
        appearance201.TextVAlignAsString = "Middle"
        Me.lblYokinNo2.Appearance = appearance201
        Me.lblYokinNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo2.JustifyPaddingLeft = 5
        Me.lblYokinNo2.JustifyPaddingRight = 5
        Me.lblYokinNo2.Location = New System.Drawing.Point(146, 591)
        Me.lblYokinNo2.Name = "lblYokinNo2"
        Me.lblYokinNo2.Size = New System.Drawing.Size(204, 29)
        Me.lblYokinNo2.TabIndex = 38
        '
        'lblKappuKijun2
        '
        appearance202.BorderColor = System.Drawing.Color.Black
        appearance202.TextHAlignAsString = "Center"
        appearance202.TextVAlignAsString = "Middle"
        Me.lblKappuKijun2.Appearance = appearance202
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
        appearance203.BorderColor = System.Drawing.Color.Black
        appearance203.TextHAlignAsString = "Center"
        appearance203.TextVAlignAsString = "Middle"
        Me.lblTokurei3.Appearance = appearance203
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
        appearance204.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance204.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance204.FontData.SizeInPoints = 11.0!
        appearance204.TextHAlignAsString = "Right"
        appearance204.TextVAlignAsString = "Middle"
        Me.chkTokureitekiyoMuko.Appearance = appearance204
        Me.chkTokureitekiyoMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoMuko.Location = New System.Drawing.Point(294, 326)
        Me.chkTokureitekiyoMuko.Name = "chkTokureitekiyoMuko"
        Me.chkTokureitekiyoMuko.Size = New System.Drawing.Size(17, 21)
        Me.chkTokureitekiyoMuko.TabIndex = 23
        '
        'chkTokureitekiyoYuko
        '
        appearance205.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance205.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance205.FontData.SizeInPoints = 11.0!
        appearance205.TextHAlignAsString = "Right"
        appearance205.TextVAlignAsString = "Middle"
        Me.chkTokureitekiyoYuko.Appearance = appearance205
        Me.chkTokureitekiyoYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.Location = New System.Drawing.Point(228, 326)
        Me.chkTokureitekiyoYuko.Name = "chkTokureitekiyoYuko"
        Me.chkTokureitekiyoYuko.Size = New System.Drawing.Size(18, 21)
        Me.chkTokureitekiyoYuko.TabIndex = 22
        '
        'lblTokureitekiyo2
        '
        appearance206.BorderColor = System.Drawing.Color.Black
        appearance206.TextHAlignAsString = "Center"
        appearance206.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo2.Appearance = appearance206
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
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.top_double
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(373, 700)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku15)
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
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24No)
        Me.pnlLeft1.Controls.Add(Me.lblBango24)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango23)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku24)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23No)
        Me.pnlLeft1.Controls.Add(Me.lblBango22)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine18)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22No)
        Me.pnlLeft1.Controls.Add(Me.lblBango21)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21No)
        Me.pnlLeft1.Controls.Add(Me.lblBango20)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku21x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20No)
        Me.pnlLeft1.Controls.Add(Me.lblBango18)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku20x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku19x1)
        Me.pnlLeft1.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlLeft1.Controls.Add(Me.lblBango17)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18No)
        Me.pnlLeft1.Controls.Add(Me.lblBango16)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku18x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku17x1)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKazeihyojun)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft1.Controls.Add(Me.lblBango14)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft1.Controls.Add(Me.lblBango13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku14x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku13x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango12)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13No)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblBango11)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango10)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango9)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku2)
        Me.pnlLeft1.Controls.Add(Me.lblBango7)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku6x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango5)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5No)
        Me.pnlLeft1.Controls.Add(Me.lblKojozeigaku)
        Me.pnlLeft1.Controls.Add(Me.lblBango4)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku4x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku3x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku2x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1No)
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
        Me.pnlLeft1.Location = New System.Drawing.Point(8, 497)
        Me.pnlLeft1.Name = "pnlLeft1"
        Me.pnlLeft1.Size = New System.Drawing.Size(415, 756)
        Me.pnlLeft1.TabIndex = 7
        '
        'txtKaniKingaku15
        '
        Me.txtKaniKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku15.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku15.Location = New System.Drawing.Point(216, 416)
        Me.txtKaniKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku15.Name = "txtKaniKingaku15"
        Me.txtKaniKingaku15.ReadOnly = True
        Me.txtKaniKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku15.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku15.TabIndex = 14
        Me.txtKaniKingaku15.Value = Nothing
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.top_double
        Me.JalnorexLine79.Location = New System.Drawing.Point(384, 438)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(25, 25)
        Me.JalnorexLine79.TabIndex = 1364
        Me.JalnorexLine79.TabStop = False
        '
        'txtKaniKingaku6
        '
        Me.txtKaniKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaniKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku6.Location = New System.Drawing.Point(216, 170)
        Me.txtKaniKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku6.Name = "txtKaniKingaku6"
        Me.txtKaniKingaku6.ReadOnly = True
        Me.txtKaniKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaniKingaku6.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku6.TabIndex = 5
        Me.txtKaniKingaku6.Value = Nothing
        '
        'lblKaniKingaku22x3
        '
        Me.lblKaniKingaku22x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaniKingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku22x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku22x3.IsEllipse = True
        Me.lblKaniKingaku22x3.Location = New System.Drawing.Point(102, 643)
        Me.lblKaniKingaku22x3.Name = "lblKaniKingaku22x3"
        Me.lblKaniKingaku22x3.Size = New System.Drawing.Size(13, 13)
        Me.lblKaniKingaku22x3.TabIndex = 1312
        Me.lblKaniKingaku22x3.TabStop = False
        Me.lblKaniKingaku22x3.Text = "21"
        Me.lblKaniKingaku22x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKaniKingaku22x2
        '
        appearance208.TextHAlignAsString = "Center"
        appearance208.TextVAlignAsString = "Top"
        Me.lblKaniKingaku22x2.Appearance = appearance208
        Me.lblKaniKingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku22x2.JustifyPaddingLeft = 10
        Me.lblKaniKingaku22x2.JustifyPaddingRight = 10
        Me.lblKaniKingaku22x2.Location = New System.Drawing.Point(6, 643)
        Me.lblKaniKingaku22x2.Name = "lblKaniKingaku22x2"
        Me.lblKaniKingaku22x2.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku22x2.TabIndex = 1361
        Me.lblKaniKingaku22x2.Text = "(⑳－　)"
        '
        'lblKaniKingaku23x3
        '
        Me.lblKaniKingaku23x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaniKingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku23x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku23x3.IsEllipse = True
        Me.lblKaniKingaku23x3.Location = New System.Drawing.Point(74, 673)
        Me.lblKaniKingaku23x3.Name = "lblKaniKingaku23x3"
        Me.lblKaniKingaku23x3.Size = New System.Drawing.Size(13, 13)
        Me.lblKaniKingaku23x3.TabIndex = 1322
        Me.lblKaniKingaku23x3.TabStop = False
        Me.lblKaniKingaku23x3.Text = "21"
        Me.lblKaniKingaku23x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKaniKingaku23x2
        '
        appearance209.TextHAlignAsString = "Center"
        appearance209.TextVAlignAsString = "Top"
        Me.lblKaniKingaku23x2.Appearance = appearance209
        Me.lblKaniKingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku23x2.JustifyPaddingLeft = 10
        Me.lblKaniKingaku23x2.JustifyPaddingRight = 10
        Me.lblKaniKingaku23x2.Location = New System.Drawing.Point(6, 673)
        Me.lblKaniKingaku23x2.Name = "lblKaniKingaku23x2"
        Me.lblKaniKingaku23x2.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku23x2.TabIndex = 1363
        Me.lblKaniKingaku23x2.Text = "(　－⑳)"
        '
        'lblKaniKingaku23x1
        '
        appearance211.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku23x1.Appearance = appearance211
        Me.lblKaniKingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku23x1.JustifyFull = True
        Me.lblKaniKingaku23x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku23x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku23x1.Location = New System.Drawing.Point(6, 659)
        Me.lblKaniKingaku23x1.Name = "lblKaniKingaku23x1"
        Me.lblKaniKingaku23x1.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku23x1.TabIndex = 1316
        Me.lblKaniKingaku23x1.Text = "中間納付還付譲渡割額"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.top_double
        Me.JalnorexLine69.Location = New System.Drawing.Point(5, 658)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine69.TabIndex = 1362
        Me.JalnorexLine69.TabStop = False
        '
        'lblKaniKingaku22x1
        '
        appearance212.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku22x1.Appearance = appearance212
        Me.lblKaniKingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku22x1.JustifyFull = True
        Me.lblKaniKingaku22x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku22x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku22x1.Location = New System.Drawing.Point(6, 629)
        Me.lblKaniKingaku22x1.Name = "lblKaniKingaku22x1"
        Me.lblKaniKingaku22x1.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku22x1.TabIndex = 1307
        Me.lblKaniKingaku22x1.Text = "納付譲渡割額"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.top_double
        Me.JalnorexLine68.Location = New System.Drawing.Point(5, 628)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine68.TabIndex = 1360
        Me.JalnorexLine68.TabStop = False
        '
        'lblKaniKingaku5x2
        '
        appearance213.TextVAlignAsString = "Top"
        Me.lblKaniKingaku5x2.Appearance = appearance213
        Me.lblKaniKingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku5x2.JustifyFull = True
        Me.lblKaniKingaku5x2.JustifyPaddingLeft = 5
        Me.lblKaniKingaku5x2.JustifyPaddingRight = 5
        Me.lblKaniKingaku5x2.Location = New System.Drawing.Point(28, 153)
        Me.lblKaniKingaku5x2.Name = "lblKaniKingaku5x2"
        Me.lblKaniKingaku5x2.Size = New System.Drawing.Size(156, 15)
        Me.lblKaniKingaku5x2.TabIndex = 1359
        Me.lblKaniKingaku5x2.Text = "に係る税額"
        '
        'lblKaniKingaku5x1
        '
        appearance214.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku5x1.Appearance = appearance214
        Me.lblKaniKingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
