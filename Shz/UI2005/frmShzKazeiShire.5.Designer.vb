Option Explicit On

Partial Public Class frmShzKazeiShire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

#Region " Windows フォーム デザイナで必要です。 "
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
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
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine9.TabIndex = 48
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine8.Location = New System.Drawing.Point(599, 49)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine8.TabIndex = 47
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine7.Location = New System.Drawing.Point(599, 98)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine7.TabIndex = 46
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine6.Location = New System.Drawing.Point(599, 147)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine6.TabIndex = 45
        Me.JalnorexLine6.TabStop = False
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine5.Location = New System.Drawing.Point(599, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine5.TabIndex = 44
        Me.JalnorexLine5.TabStop = False
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblNo17.Appearance = appearance13
        Me.lblNo17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.Location = New System.Drawing.Point(568, 784)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(32, 201)
        Me.lblNo17.TabIndex = 41
        Me.lblNo17.Text = "⑰"
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblNo15.Appearance = appearance3
        Me.lblNo15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(568, 686)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(32, 50)
        Me.lblNo15.TabIndex = 40
        Me.lblNo15.Text = "⑮"
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblNo16.Appearance = appearance6
        Me.lblNo16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(568, 735)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(32, 50)
        Me.lblNo16.TabIndex = 39
        Me.lblNo16.Text = "⑯"
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = appearance8
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(568, 392)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(32, 50)
        Me.lblNo9.TabIndex = 38
        Me.lblNo9.Text = "⑨"
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = appearance1
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(568, 441)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(32, 50)
        Me.lblNo10.TabIndex = 37
        Me.lblNo10.Text = "⑩"
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = appearance2
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(568, 490)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(32, 50)
        Me.lblNo11.TabIndex = 36
        Me.lblNo11.Text = "⑪"
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = appearance7
        Me.lblNo12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(568, 539)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(32, 50)
        Me.lblNo12.TabIndex = 35
        Me.lblNo12.Text = "⑫"
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = appearance10
        Me.lblNo13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(568, 588)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(32, 50)
        Me.lblNo13.TabIndex = 34
        Me.lblNo13.Text = "⑬"
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblNo14.Appearance = appearance9
        Me.lblNo14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(568, 637)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(32, 50)
        Me.lblNo14.TabIndex = 33
        Me.lblNo14.Text = "⑭"
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = appearance5
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(568, 147)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(32, 50)
        Me.lblNo4.TabIndex = 32
        Me.lblNo4.Text = "④"
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = appearance20
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(568, 196)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(32, 50)
        Me.lblNo5.TabIndex = 31
        Me.lblNo5.Text = "⑤"
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = appearance21
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(568, 245)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(32, 50)
        Me.lblNo6.TabIndex = 30
        Me.lblNo6.Text = "⑥"
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = appearance22
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(568, 294)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(32, 50)
        Me.lblNo7.TabIndex = 29
        Me.lblNo7.Text = "⑦"
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = appearance23
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(568, 343)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(32, 50)
        Me.lblNo8.TabIndex = 28
        Me.lblNo8.Text = "⑧"
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = appearance18
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(568, 49)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(32, 50)
        Me.lblNo2.TabIndex = 27
        Me.lblNo2.Text = "②"
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = appearance19
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(568, 98)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(32, 50)
        Me.lblNo3.TabIndex = 26
        Me.lblNo3.Text = "③"
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = appearance17
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(568, 0)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(32, 50)
        Me.lblNo1.TabIndex = 25
        Me.lblNo1.Text = "①"
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine4.Location = New System.Drawing.Point(29, 784)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(540, 201)
        Me.JalnorexLine4.TabIndex = 24
        Me.JalnorexLine4.TabStop = False
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblShouhizeigaku.Appearance = appearance29
        Me.lblShouhizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShouhizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShouhizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShouhizeigaku.Location = New System.Drawing.Point(0, 784)
        Me.lblShouhizeigaku.Name = "lblShouhizeigaku"
        Me.lblShouhizeigaku.Size = New System.Drawing.Size(30, 201)
        Me.lblShouhizeigaku.TabIndex = 23
        Me.lblShouhizeigaku.Text = "課税仕入れに係る消費税額の計算"
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblTotal16.Appearance = appearance34
        Me.lblTotal16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTotal16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal16.JustifyFull = True
        Me.lblTotal16.JustifyPaddingLeft = 50
        Me.lblTotal16.JustifyPaddingRight = 50
        Me.lblTotal16.Location = New System.Drawing.Point(0, 735)
        Me.lblTotal16.Name = "lblTotal16"
        Me.lblTotal16.Size = New System.Drawing.Size(569, 50)
        Me.lblTotal16.TabIndex = 22
        Me.lblTotal16.Text = "課税仕入高の合計額（③＋⑥＋⑨＋⑫＋⑮）"
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 588)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine3.TabIndex = 21
        Me.JalnorexLine3.TabStop = False
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblMeisai15.Appearance = appearance25
        Me.lblMeisai15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai15.JustifyFull = True
        Me.lblMeisai15.JustifyPaddingLeft = 10
        Me.lblMeisai15.JustifyPaddingRight = 10
        Me.lblMeisai15.Location = New System.Drawing.Point(58, 686)
        Me.lblMeisai15.Name = "lblMeisai15"
        Me.lblMeisai15.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai15.TabIndex = 20
        Me.lblMeisai15.Text = "差引課税仕入高（⑬－⑭）"
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblMeisai14.Appearance = appearance32
        Me.lblMeisai14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai14.JustifyFull = True
        Me.lblMeisai14.JustifyPaddingLeft = 10
        Me.lblMeisai14.JustifyPaddingRight = 10
        Me.lblMeisai14.Location = New System.Drawing.Point(58, 637)
        Me.lblMeisai14.Name = "lblMeisai14"
        Me.lblMeisai14.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai14.TabIndex = 19
        Me.lblMeisai14.Text = "⑬のうち、課税仕入れにならないもの"
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblMeisai13.Appearance = appearance36
        Me.lblMeisai13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai13.JustifyFull = True
        Me.lblMeisai13.JustifyPaddingLeft = 10
        Me.lblMeisai13.JustifyPaddingRight = 10
        Me.lblMeisai13.Location = New System.Drawing.Point(58, 588)
        Me.lblMeisai13.Name = "lblMeisai13"
        Me.lblMeisai13.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai13.TabIndex = 18
        Me.lblMeisai13.Text = "業務用固定資産等の取得費"
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 441)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine2.TabIndex = 17
        Me.JalnorexLine2.TabStop = False
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.lblMeisai12.Appearance = appearance31
        Me.lblMeisai12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai12.JustifyFull = True
        Me.lblMeisai12.JustifyPaddingLeft = 10
        Me.lblMeisai12.JustifyPaddingRight = 10
        Me.lblMeisai12.Location = New System.Drawing.Point(58, 539)
        Me.lblMeisai12.Name = "lblMeisai12"
        Me.lblMeisai12.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai12.TabIndex = 16
        Me.lblMeisai12.Text = "差引課税仕入高（⑩－⑪）"
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblMeisai11.Appearance = appearance35
        Me.lblMeisai11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai11.JustifyFull = True
        Me.lblMeisai11.JustifyPaddingLeft = 10
        Me.lblMeisai11.JustifyPaddingRight = 10
        Me.lblMeisai11.Location = New System.Drawing.Point(58, 490)
        Me.lblMeisai11.Name = "lblMeisai11"
        Me.lblMeisai11.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai11.TabIndex = 15
        Me.lblMeisai11.Text = "⑩のうち、課税仕入れにならないもの"
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblMeisai10.Appearance = appearance33
        Me.lblMeisai10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai10.JustifyFull = True
        Me.lblMeisai10.JustifyPaddingLeft = 10
        Me.lblMeisai10.JustifyPaddingRight = 10
        Me.lblMeisai10.Location = New System.Drawing.Point(58, 441)
        Me.lblMeisai10.Name = "lblMeisai10"
        Me.lblMeisai10.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai10.TabIndex = 14
        Me.lblMeisai10.Text = "損益計算書の仕入金額と経費の金額の合計額"
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 294)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine1.TabIndex = 13
        Me.JalnorexLine1.TabStop = False
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblNougyo.Appearance = appearance30
        Me.lblNougyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNougyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNougyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNougyo.Location = New System.Drawing.Point(29, 147)
        Me.lblNougyo.Name = "lblNougyo"
        Me.lblNougyo.Size = New System.Drawing.Size(30, 148)
        Me.lblNougyo.TabIndex = 6
        Me.lblNougyo.Text = "農業"
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblEigyo.Appearance = appearance4
        Me.lblEigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEigyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEigyo.Location = New System.Drawing.Point(29, 0)
        Me.lblEigyo.Name = "lblEigyo"
        Me.lblEigyo.Size = New System.Drawing.Size(30, 148)
        Me.lblEigyo.TabIndex = 2
        Me.lblEigyo.Text = "営  業  等  "
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblShiiredaka.Appearance = appearance24
        Me.lblShiiredaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiiredaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShiiredaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiiredaka.Location = New System.Drawing.Point(0, 0)
        Me.lblShiiredaka.Name = "lblShiiredaka"
        Me.lblShiiredaka.Size = New System.Drawing.Size(30, 295)
        Me.lblShiiredaka.TabIndex = 1
        Me.lblShiiredaka.Text = "事業所得に係る課税仕入高"
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine24.Location = New System.Drawing.Point(58, 98)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine24.TabIndex = 73
        Me.JalnorexLine24.TabStop = False
        appearance28.TextHAlignAsString = "Center"
        Me.lblMeisai2.Appearance = appearance28
        Me.lblMeisai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai2.JustifyFull = True
        Me.lblMeisai2.JustifyPaddingLeft = 10
        Me.lblMeisai2.JustifyPaddingRight = 10
        Me.lblMeisai2.Location = New System.Drawing.Point(69, 55)
        Me.lblMeisai2.Name = "lblMeisai2"
        Me.lblMeisai2.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai2.TabIndex = 4
        Me.lblMeisai2.Text = "①のうち、課税仕入れにならないもの"
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine23.Location = New System.Drawing.Point(58, 49)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine23.TabIndex = 71
        Me.JalnorexLine23.TabStop = False
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine22.Location = New System.Drawing.Point(58, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine22.TabIndex = 63
        Me.JalnorexLine22.TabStop = False
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance26.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance26
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 530
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(24, 39)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(776, 2)
        Me.JalnorexLine37.TabIndex = 555
        Me.JalnorexLine37.TabStop = False
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(799, 39)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(2, 31)
        Me.JalnorexLine32.TabIndex = 557
        Me.JalnorexLine32.TabStop = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.JalnorexLine32)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.JalnorexLine37)
        Me.Name = "frmShzKazeiShire"
        Me.Controls.SetChildIndex(Me.JalnorexLine37, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlBody, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine32, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlBody.ResumeLayout(False)
        CType(Me.txtSShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKaribarai.ResumeLayout(False)
        CType(Me.txtKaribarai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSFudousan8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSFudousan7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSNougyo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSNougyo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSEigyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSEigyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSKekka17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSKeisan16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSTotal16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSShisan15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSShisan14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSShisan13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSShotoku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSShotoku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSShotoku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSFudousan9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSNougyo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSEigyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
