Imports Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.Utility
Imports Jalnorex.Ixvorio.Shz.UI2005.Utility
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexPanel5
        '
        Me.JalnorexPanel5.Location = New System.Drawing.Point(432, 461)
        Me.JalnorexPanel5.Name = "JalnorexPanel5"
        Me.JalnorexPanel5.Size = New System.Drawing.Size(384, 568)
        Me.JalnorexPanel5.TabIndex = 6
        '
        'pnlShin
        '
        Me.pnlShin.Controls.Add(Me.lbl5Over95Under3)
        Me.pnlShin.Controls.Add(Me.lbl5Over95Under1)
        Me.pnlShin.Controls.Add(Me.lbl5Over95Under2)
        Me.pnlShin.Controls.Add(Me.lblIgai)
        Me.pnlShin.Controls.Add(Me.lbl5Over95Under)
        Me.pnlShin.Controls.Add(Me.lblKeisan9)
        Me.pnlShin.Controls.Add(Me.lblKeisan8)
        Me.pnlShin.Controls.Add(Me.lblKeisan7)
        Me.pnlShin.Controls.Add(Me.lblKeisan6)
        Me.pnlShin.Controls.Add(Me.lblKeisan5)
        Me.pnlShin.Controls.Add(Me.lblKeisan4)
        Me.pnlShin.Controls.Add(Me.lblKeisan3)
        Me.pnlShin.Controls.Add(Me.lblKeisan2)
        Me.pnlShin.Controls.Add(Me.lblKeisan1)
        Me.pnlShin.Controls.Add(Me.lblKeisan)
        Me.pnlShin.Location = New System.Drawing.Point(27, 148)
        Me.pnlShin.Name = "pnlShin"
        Me.pnlShin.Size = New System.Drawing.Size(190, 88)
        Me.pnlShin.TabIndex = 1403
        '
        'lbl5Over95Under3
        '
        appearance137.TextHAlignAsString = "Center"
        appearance137.TextVAlignAsString = "Middle"
        Me.lbl5Over95Under3.Appearance = appearance137
        Me.lbl5Over95Under3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5Over95Under3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5Over95Under3.JustifyFull = True
        Me.lbl5Over95Under3.JustifyPaddingLeft = 2
        Me.lbl5Over95Under3.JustifyPaddingRight = 2
        Me.lbl5Over95Under3.Location = New System.Drawing.Point(35, 40)
        Me.lbl5Over95Under3.Name = "lbl5Over95Under3"
        Me.lbl5Over95Under3.Size = New System.Drawing.Size(147, 16)
        Me.lbl5Over95Under3.TabIndex = 1416
        Me.lbl5Over95Under3.Text = "課税売上割合95％未満"
        '
        'lbl5Over95Under1
        '
        appearance138.TextHAlignAsString = "Center"
        appearance138.TextVAlignAsString = "Middle"
        Me.lbl5Over95Under1.Appearance = appearance138
        Me.lbl5Over95Under1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5Over95Under1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5Over95Under1.JustifyFull = True
        Me.lbl5Over95Under1.JustifyPaddingLeft = 2
        Me.lbl5Over95Under1.JustifyPaddingRight = 2
        Me.lbl5Over95Under1.Location = New System.Drawing.Point(35, 6)
        Me.lbl5Over95Under1.Name = "lbl5Over95Under1"
        Me.lbl5Over95Under1.Size = New System.Drawing.Size(147, 16)
        Me.lbl5Over95Under1.TabIndex = 1414
        Me.lbl5Over95Under1.Text = "課税売上高5億円超"
        '
        'lbl5Over95Under2
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lbl5Over95Under2.Appearance = appearance1
        Me.lbl5Over95Under2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5Over95Under2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5Over95Under2.JustifyPaddingLeft = 5
        Me.lbl5Over95Under2.JustifyPaddingRight = 5
        Me.lbl5Over95Under2.Location = New System.Drawing.Point(35, 23)
        Me.lbl5Over95Under2.Name = "lbl5Over95Under2"
        Me.lbl5Over95Under2.Size = New System.Drawing.Size(147, 16)
        Me.lbl5Over95Under2.TabIndex = 1415
        Me.lbl5Over95Under2.Text = "又　は"
        '
        'lblIgai
        '
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblIgai.Appearance = appearance2
        Me.lblIgai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIgai.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIgai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIgai.JustifyFull = True
        Me.lblIgai.JustifyPaddingLeft = 10
        Me.lblIgai.JustifyPaddingRight = 10
        Me.lblIgai.Location = New System.Drawing.Point(26, 58)
        Me.lblIgai.Name = "lblIgai"
        Me.lblIgai.Size = New System.Drawing.Size(164, 30)
        Me.lblIgai.TabIndex = 1418
        Me.lblIgai.Text = "上記以外"
        '
        'lbl5Over95Under
        '
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lbl5Over95Under.Appearance = appearance3
        Me.lbl5Over95Under.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5Over95Under.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl5Over95Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5Over95Under.JustifyPaddingLeft = 10
        Me.lbl5Over95Under.JustifyPaddingRight = 10
        Me.lbl5Over95Under.Location = New System.Drawing.Point(26, 0)
        Me.lbl5Over95Under.Name = "lbl5Over95Under"
        Me.lbl5Over95Under.Size = New System.Drawing.Size(164, 59)
        Me.lbl5Over95Under.TabIndex = 1417
        '
        'lblKeisan9
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKeisan9.Appearance = appearance4
        Me.lblKeisan9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan9.Location = New System.Drawing.Point(14, 70)
        Me.lblKeisan9.Name = "lblKeisan9"
        Me.lblKeisan9.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan9.TabIndex = 1412
        Me.lblKeisan9.Text = "法"
        '
        'lblKeisan8
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKeisan8.Appearance = appearance5
        Me.lblKeisan8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan8.Location = New System.Drawing.Point(14, 49)
        Me.lblKeisan8.Name = "lblKeisan8"
        Me.lblKeisan8.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan8.TabIndex = 1411
        Me.lblKeisan8.Text = "方"
        '
        'lblKeisan7
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKeisan7.Appearance = appearance6
        Me.lblKeisan7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan7.Location = New System.Drawing.Point(14, 28)
        Me.lblKeisan7.Name = "lblKeisan7"
        Me.lblKeisan7.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan7.TabIndex = 1410
        Me.lblKeisan7.Text = "算"
        '
        'lblKeisan6
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKeisan6.Appearance = appearance8
        Me.lblKeisan6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan6.Location = New System.Drawing.Point(14, 7)
        Me.lblKeisan6.Name = "lblKeisan6"
        Me.lblKeisan6.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan6.TabIndex = 1409
        Me.lblKeisan6.Text = "計"
        '
        'lblKeisan5
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKeisan5.Appearance = appearance9
        Me.lblKeisan5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan5.Location = New System.Drawing.Point(2, 70)
        Me.lblKeisan5.Name = "lblKeisan5"
        Me.lblKeisan5.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan5.TabIndex = 1408
        Me.lblKeisan5.Text = "の"
        '
        'lblKeisan4
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblKeisan4.Appearance = appearance10
        Me.lblKeisan4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan4.Location = New System.Drawing.Point(2, 55)
        Me.lblKeisan4.Name = "lblKeisan4"
        Me.lblKeisan4.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan4.TabIndex = 1407
        Me.lblKeisan4.Text = "額"
        '
        'lblKeisan3
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKeisan3.Appearance = appearance11
        Me.lblKeisan3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan3.Location = New System.Drawing.Point(2, 39)
        Me.lblKeisan3.Name = "lblKeisan3"
        Me.lblKeisan3.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan3.TabIndex = 1406
        Me.lblKeisan3.Text = "税"
        '
        'lblKeisan2
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKeisan2.Appearance = appearance13
        Me.lblKeisan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan2.Location = New System.Drawing.Point(2, 23)
        Me.lblKeisan2.Name = "lblKeisan2"
        Me.lblKeisan2.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan2.TabIndex = 1405
        Me.lblKeisan2.Text = "除"
        '
        'lblKeisan1
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblKeisan1.Appearance = appearance14
        Me.lblKeisan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan1.Location = New System.Drawing.Point(2, 7)
        Me.lblKeisan1.Name = "lblKeisan1"
        Me.lblKeisan1.Size = New System.Drawing.Size(13, 13)
        Me.lblKeisan1.TabIndex = 1404
        Me.lblKeisan1.Text = "控"
        '
        'lblKeisan
        '
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblKeisan.Appearance = appearance7
        Me.lblKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan.JustifyPaddingLeft = 10
        Me.lblKeisan.JustifyPaddingRight = 10
        Me.lblKeisan.Location = New System.Drawing.Point(0, 0)
        Me.lblKeisan.Name = "lblKeisan"
        Me.lblKeisan.Size = New System.Drawing.Size(27, 88)
        Me.lblKeisan.TabIndex = 1413
        '
        'pnlKyu
        '
        Me.pnlKyu.Controls.Add(Me.lbl95Over)
        Me.pnlKyu.Controls.Add(Me.lbl95Under)
        Me.pnlKyu.Controls.Add(Me.lblKazeiuriageWariai2)
        Me.pnlKyu.Controls.Add(Me.lblKojogakuKeisan)
        Me.pnlKyu.Location = New System.Drawing.Point(27, 148)
        Me.pnlKyu.Name = "pnlKyu"
        Me.pnlKyu.Size = New System.Drawing.Size(190, 88)
        Me.pnlKyu.TabIndex = 1405
        '
        'lbl95Over
        '
        appearance15.BorderColor = System.Drawing.Color.Black
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lbl95Over.Appearance = appearance15
        Me.lbl95Over.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl95Over.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl95Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl95Over.JustifyPaddingLeft = 10
        Me.lbl95Over.JustifyPaddingRight = 10
        Me.lbl95Over.Location = New System.Drawing.Point(161, 58)
        Me.lbl95Over.Name = "lbl95Over"
        Me.lbl95Over.Size = New System.Drawing.Size(29, 30)
        Me.lbl95Over.TabIndex = 1234
        Me.lbl95Over.Text = "95％以上"
        '
        'lbl95Under
        '
        appearance16.BorderColor = System.Drawing.Color.Black
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lbl95Under.Appearance = appearance16
        Me.lbl95Under.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl95Under.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl95Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl95Under.JustifyPaddingLeft = 10
        Me.lbl95Under.JustifyPaddingRight = 10
        Me.lbl95Under.Location = New System.Drawing.Point(161, 0)
        Me.lbl95Under.Name = "lbl95Under"
        Me.lbl95Under.Size = New System.Drawing.Size(29, 59)
        Me.lbl95Under.TabIndex = 1233
        Me.lbl95Under.Text = "95％未満"
        '
        'lblKazeiuriageWariai2
        '
        appearance17.BorderColor = System.Drawing.Color.Black
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKazeiuriageWariai2.Appearance = appearance17
        Me.lblKazeiuriageWariai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiuriageWariai2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiuriageWariai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiuriageWariai2.JustifyPaddingLeft = 10
        Me.lblKazeiuriageWariai2.JustifyPaddingRight = 10
        Me.lblKazeiuriageWariai2.Location = New System.Drawing.Point(133, 0)
        Me.lblKazeiuriageWariai2.Name = "lblKazeiuriageWariai2"
        Me.lblKazeiuriageWariai2.Size = New System.Drawing.Size(29, 88)
        Me.lblKazeiuriageWariai2.TabIndex = 1231
        Me.lblKazeiuriageWariai2.Text = "課税売上割合"
        '
        'lblKojogakuKeisan
        '
        appearance18.BorderColor = System.Drawing.Color.Black
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKojogakuKeisan.Appearance = appearance18
        Me.lblKojogakuKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojogakuKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojogakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogakuKeisan.JustifyPaddingLeft = 10
        Me.lblKojogakuKeisan.JustifyPaddingRight = 10
        Me.lblKojogakuKeisan.Location = New System.Drawing.Point(0, 0)
        Me.lblKojogakuKeisan.Name = "lblKojogakuKeisan"
        Me.lblKojogakuKeisan.Size = New System.Drawing.Size(134, 88)
        Me.lblKojogakuKeisan.TabIndex = 1232
        Me.lblKojogakuKeisan.Text = "控 除 税 額 の 計 算 方 法 "
        '
        'cboYokin
        '
        Me.cboYokin.ControlEffect = GrapeCity.Win.Input.ControlEffect.NewStyle1
        Me.cboYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokin.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboYokin.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboYokin.Location = New System.Drawing.Point(31, 453)
        Me.cboYokin.MaxLength = 8
        Me.cboYokin.MenuCenterEnabled = True
        Me.cboYokin.MenuLeftEnabled = True
        Me.cboYokin.MenuRightEnabled = True
        Me.cboYokin.Name = "cboYokin"
        Me.cboYokin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabReverse})
        Me.cboYokin.Size = New System.Drawing.Size(80, 21)
        Me.cboYokin.TabIndex = 26
        Me.cboYokin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokin.Value = ""
        '
        'JalnorexLabel12
        '
        appearance19.BorderColor = System.Drawing.Color.Black
        appearance19.TextHAlignAsString = "Left"
        appearance19.TextVAlignAsString = "Top"
        Me.JalnorexLabel12.Appearance = appearance19
        Me.JalnorexLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel12.JustifyPaddingLeft = 10
        Me.JalnorexLabel12.JustifyPaddingRight = 10
        Me.JalnorexLabel12.Location = New System.Drawing.Point(15, 432)
        Me.JalnorexLabel12.Name = "JalnorexLabel12"
        Me.JalnorexLabel12.Size = New System.Drawing.Size(11, 80)
        Me.JalnorexLabel12.TabIndex = 1387
        Me.JalnorexLabel12.Text = "する金融機関等"
        '
        'lblKanpuukeKinyu
        '
        appearance20.BorderColor = System.Drawing.Color.Black
        appearance20.TextHAlignAsString = "Left"
        appearance20.TextVAlignAsString = "Top"
        Me.lblKanpuukeKinyu.Appearance = appearance20
        Me.lblKanpuukeKinyu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKanpuukeKinyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuukeKinyu.JustifyPaddingLeft = 10
        Me.lblKanpuukeKinyu.JustifyPaddingRight = 10
        Me.lblKanpuukeKinyu.Location = New System.Drawing.Point(4, 432)
        Me.lblKanpuukeKinyu.Name = "lblKanpuukeKinyu"
        Me.lblKanpuukeKinyu.Size = New System.Drawing.Size(11, 96)
        Me.lblKanpuukeKinyu.TabIndex = 1266
        Me.lblKanpuukeKinyu.Text = "還付を受けようと"
        '
        'JalnorexLabel16
        '
        appearance21.BorderColor = System.Drawing.Color.Black
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.JalnorexLabel16.Appearance = appearance21
        Me.JalnorexLabel16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel16.Location = New System.Drawing.Point(2, 412)
        Me.JalnorexLabel16.Name = "JalnorexLabel16"
        Me.JalnorexLabel16.Size = New System.Drawing.Size(27, 122)
        Me.JalnorexLabel16.TabIndex = 1389
        '
        'JalnorexLabel13
        '
        appearance22.BorderColor = System.Drawing.Color.Black
        appearance22.TextHAlignAsString = "Right"
        appearance22.TextVAlignAsString = "Middle"
        Me.JalnorexLabel13.Appearance = appearance22
        Me.JalnorexLabel13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel13.JustifyPaddingLeft = 10
        Me.JalnorexLabel13.JustifyPaddingRight = 10
        Me.JalnorexLabel13.Location = New System.Drawing.Point(114, 533)
        Me.JalnorexLabel13.Name = "JalnorexLabel13"
        Me.JalnorexLabel13.Size = New System.Drawing.Size(170, 28)
        Me.JalnorexLabel13.TabIndex = 1388
        '
        'JalnorexLabel11
        '
        Me.JalnorexLabel11.Anchor = System.Windows.Forms.AnchorStyles.None
        appearance23.BorderColor = System.Drawing.Color.Black
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Top"
        Me.JalnorexLabel11.Appearance = appearance23
        Me.JalnorexLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel11.JustifyFull = True
        Me.JalnorexLabel11.Location = New System.Drawing.Point(277, 533)
        Me.JalnorexLabel11.Name = "JalnorexLabel11"
        Me.JalnorexLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel11.Size = New System.Drawing.Size(73, 28)
        Me.JalnorexLabel11.TabIndex = 1386
        '
        'JalnorexLabel149
        '
        appearance24.BorderColor = System.Drawing.Color.Black
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.JalnorexLabel149.Appearance = appearance24
        Me.JalnorexLabel149.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel149.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel149.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel149.Location = New System.Drawing.Point(349, 235)
        Me.JalnorexLabel149.Name = "JalnorexLabel149"
        Me.JalnorexLabel149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel149.Size = New System.Drawing.Size(28, 326)
        Me.JalnorexLabel149.TabIndex = 1248
        '
        'lblTyokinKigoNo1
        '
        appearance25.BorderColor = System.Drawing.Color.Black
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblTyokinKigoNo1.Appearance = appearance25
        Me.lblTyokinKigoNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyokinKigoNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyokinKigoNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyokinKigoNo1.Location = New System.Drawing.Point(28, 477)
        Me.lblTyokinKigoNo1.Name = "lblTyokinKigoNo1"
        Me.lblTyokinKigoNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTyokinKigoNo1.Size = New System.Drawing.Size(113, 29)
        Me.lblTyokinKigoNo1.TabIndex = 1289
        Me.lblTyokinKigoNo1.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"
        '
        'JalnorexLabel9
        '
        Me.JalnorexLabel9.Anchor = System.Windows.Forms.AnchorStyles.None
        appearance26.BorderColor = System.Drawing.Color.Black
        appearance26.TextHAlignAsString = "Center"
        appearance26.TextVAlignAsString = "Middle"
        Me.JalnorexLabel9.Appearance = appearance26
        Me.JalnorexLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel9.JustifyFull = True
        Me.JalnorexLabel9.JustifyPaddingLeft = 10
        Me.JalnorexLabel9.JustifyPaddingRight = 10
        Me.JalnorexLabel9.Location = New System.Drawing.Point(22, 505)
        Me.JalnorexLabel9.Name = "JalnorexLabel9"
        Me.JalnorexLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel9.Size = New System.Drawing.Size(119, 29)
        Me.JalnorexLabel9.TabIndex = 1385
        Me.JalnorexLabel9.Text = "郵便局名等"
        '
        'JalnorexLabel8
        '
        appearance27.BorderColor = System.Drawing.Color.Black
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.JalnorexLabel8.Appearance = appearance27
        Me.JalnorexLabel8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel8.Location = New System.Drawing.Point(2, 533)
        Me.JalnorexLabel8.Name = "JalnorexLabel8"
        Me.JalnorexLabel8.Size = New System.Drawing.Size(113, 28)
        Me.JalnorexLabel8.TabIndex = 1384
        Me.JalnorexLabel8.Text = "※税務署整理欄"
        '
        'txtTyokinKigoNo1
        '
        Me.txtTyokinKigoNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTyokinKigoNo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTyokinKigoNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyokinKigoNo1.Format = "aA9"
        Me.txtTyokinKigoNo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTyokinKigoNo1.Location = New System.Drawing.Point(174, 481)
        Me.txtTyokinKigoNo1.MaxLength = 5
        Me.txtTyokinKigoNo1.Name = "txtTyokinKigoNo1"
        Me.txtTyokinKigoNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabReverse})
        Me.txtTyokinKigoNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtTyokinKigoNo1.TabIndex = 28
        Me.txtTyokinKigoNo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTyokinKigoNo2
        '
        Me.txtTyokinKigoNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTyokinKigoNo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTyokinKigoNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyokinKigoNo2.Format = "aA9"
        Me.txtTyokinKigoNo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTyokinKigoNo2.Location = New System.Drawing.Point(246, 481)
        Me.txtTyokinKigoNo2.MaxLength = 8
        Me.txtTyokinKigoNo2.Name = "txtTyokinKigoNo2"
        Me.txtTyokinKigoNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabReverse})
        Me.txtTyokinKigoNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtTyokinKigoNo2.TabIndex = 29
        Me.txtTyokinKigoNo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLabel6
        '
        appearance28.BorderColor = System.Drawing.Color.Black
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.JalnorexLabel6.Appearance = appearance28
        Me.JalnorexLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel6.JustifyPaddingLeft = 10
        Me.JalnorexLabel6.JustifyPaddingRight = 10
        Me.JalnorexLabel6.Location = New System.Drawing.Point(218, 488)
        Me.JalnorexLabel6.Name = "JalnorexLabel6"
        Me.JalnorexLabel6.Size = New System.Drawing.Size(31, 9)
        Me.JalnorexLabel6.TabIndex = 1383
        Me.JalnorexLabel6.Text = "－"
        '
        'txtKozaNo
        '
        Me.txtKozaNo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKozaNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKozaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaNo.Format = "9"
        Me.txtKozaNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKozaNo.Location = New System.Drawing.Point(219, 453)
        Me.txtKozaNo.MaxLength = 10
        Me.txtKozaNo.Name = "txtKozaNo"
        Me.txtKozaNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabReverse})
        Me.txtKozaNo.Size = New System.Drawing.Size(120, 21)
        Me.txtKozaNo.TabIndex = 27
        Me.txtKozaNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblBango31
        '
        appearance29.BorderColor = System.Drawing.Color.Black
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblBango31.Appearance = appearance29
        Me.lblBango31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango31.Location = New System.Drawing.Point(349, 148)
        Me.lblBango31.Name = "lblBango31"
        Me.lblBango31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango31.Size = New System.Drawing.Size(28, 91)
        Me.lblBango31.TabIndex = 1233
        Me.lblBango31.Text = "41"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineV1
        Me.JalnorexLine27.Location = New System.Drawing.Point(254, 2)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine27.TabIndex = 1375
        Me.JalnorexLine27.TabStop = False
        '
        'optZengakuKojo
        '
        Me.optZengakuKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optZengakuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZengakuKojo.Location = New System.Drawing.Point(230, 212)
        Me.optZengakuKojo.Name = "optZengakuKojo"
        Me.optZengakuKojo.Size = New System.Drawing.Size(116, 21)
        Me.optZengakuKojo.TabIndex = 12
        Me.optZengakuKojo.Text = "全 額 控 除"
        Me.optZengakuKojo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optZengakuKojo.UseVisualStyleBackColor = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineH1
    End Sub

#End Region

End Class
