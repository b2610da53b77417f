Partial Class frmShz6ShuFuhyo5
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' 旧フォームデザイナーのコードを分割した時に作成されたサブルーチン
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()

        Dim Appearance69 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance70 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance71 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance72 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance73 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance74 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance75 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance76 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance77 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance78 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance79 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance80 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance81 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance82 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance83 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance84 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance85 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance86 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance87 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance88 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()
        Dim Appearance89 As Global.Infragistics.Win.Appearance = New Global.Infragistics.Win.Appearance()

        '
        'lblKomokuBango11
        '
        Me.lblKomokuBango11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango11.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango11.Location = New System.Drawing.Point(214, 429)
        Me.lblKomokuBango11.Name = "lblKomokuBango11"
        Me.lblKomokuBango11.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango11.TabIndex = 61
        Me.lblKomokuBango11.Text = "⑪"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine16.Location = New System.Drawing.Point(559, 429)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine16.TabIndex = 80
        Me.JalnorexLine16.TabStop = False
        '
        'lblKomokuBango10
        '
        Appearance69.BorderColor = System.Drawing.Color.Black
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKomokuBango10.Appearance = Appearance69
        Me.lblKomokuBango10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango10.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango10.Location = New System.Drawing.Point(214, 390)
        Me.lblKomokuBango10.Name = "lblKomokuBango10"
        Me.lblKomokuBango10.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango10.TabIndex = 54
        Me.lblKomokuBango10.Text = "⑩"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine15.Location = New System.Drawing.Point(559, 390)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine15.TabIndex = 78
        Me.JalnorexLine15.TabStop = False
        '
        'lblKomokuBango9
        '
        Appearance70.BorderColor = System.Drawing.Color.Black
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKomokuBango9.Appearance = Appearance70
        Me.lblKomokuBango9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango9.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango9.Location = New System.Drawing.Point(214, 351)
        Me.lblKomokuBango9.Name = "lblKomokuBango9"
        Me.lblKomokuBango9.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango9.TabIndex = 47
        Me.lblKomokuBango9.Text = "⑨"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine14.Location = New System.Drawing.Point(559, 351)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine14.TabIndex = 76
        Me.JalnorexLine14.TabStop = False
        '
        'lblKomokuBango8
        '
        Appearance71.BorderColor = System.Drawing.Color.Black
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblKomokuBango8.Appearance = Appearance71
        Me.lblKomokuBango8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango8.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango8.Location = New System.Drawing.Point(214, 312)
        Me.lblKomokuBango8.Name = "lblKomokuBango8"
        Me.lblKomokuBango8.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango8.TabIndex = 41
        Me.lblKomokuBango8.Text = "⑧"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine13.Location = New System.Drawing.Point(559, 312)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine13.TabIndex = 74
        Me.JalnorexLine13.TabStop = False
        '
        'lblFhyo5KazeiUriage6
        '
        Appearance72.BorderColor = System.Drawing.Color.Black
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage6.Appearance = Appearance72
        Me.lblFhyo5KazeiUriage6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage6.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5KazeiUriage6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage6.JustifyFull = True
        Me.lblFhyo5KazeiUriage6.Location = New System.Drawing.Point(48, 234)
        Me.lblFhyo5KazeiUriage6.Name = "lblFhyo5KazeiUriage6"
        Me.lblFhyo5KazeiUriage6.Size = New System.Drawing.Size(167, 40)
        Me.lblFhyo5KazeiUriage6.TabIndex = 27
        Me.lblFhyo5KazeiUriage6.Text = "事業区分別の合計額"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine11.Location = New System.Drawing.Point(559, 273)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine11.TabIndex = 67
        Me.JalnorexLine11.TabStop = False
        '
        'lblKomokuBango7
        '
        Appearance73.BorderColor = System.Drawing.Color.Black
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKomokuBango7.Appearance = Appearance73
        Me.lblKomokuBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango7.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango7.Location = New System.Drawing.Point(214, 273)
        Me.lblKomokuBango7.Name = "lblKomokuBango7"
        Me.lblKomokuBango7.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango7.TabIndex = 34
        Me.lblKomokuBango7.Text = "⑦"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine10.Location = New System.Drawing.Point(559, 234)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine10.TabIndex = 65
        Me.JalnorexLine10.TabStop = False
        '
        'lblKomokuBango6
        '
        Appearance74.BorderColor = System.Drawing.Color.Black
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKomokuBango6.Appearance = Appearance74
        Me.lblKomokuBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango6.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango6.Location = New System.Drawing.Point(214, 234)
        Me.lblKomokuBango6.Name = "lblKomokuBango6"
        Me.lblKomokuBango6.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango6.TabIndex = 28
        Me.lblKomokuBango6.Text = "⑥"
        '
        'lblKomokuBango5
        '
        Appearance75.BorderColor = System.Drawing.Color.Black
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblKomokuBango5.Appearance = Appearance75
        Me.lblKomokuBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango5.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango5.Location = New System.Drawing.Point(511, 156)
        Me.lblKomokuBango5.Name = "lblKomokuBango5"
        Me.lblKomokuBango5.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango5.TabIndex = 19
        Me.lblKomokuBango5.Text = "⑤"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine8.Location = New System.Drawing.Point(535, 156)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine8.TabIndex = 20
        Me.JalnorexLine8.TabStop = False
        '
        'lblKomokuBango4
        '
        Appearance76.BorderColor = System.Drawing.Color.Black
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblKomokuBango4.Appearance = Appearance76
        Me.lblKomokuBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango4.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango4.Location = New System.Drawing.Point(511, 117)
        Me.lblKomokuBango4.Name = "lblKomokuBango4"
        Me.lblKomokuBango4.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango4.TabIndex = 14
        Me.lblKomokuBango4.Text = "④"
        '
        'lblKomokuBango3
        '
        Appearance77.BorderColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblKomokuBango3.Appearance = Appearance77
        Me.lblKomokuBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango3.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango3.Location = New System.Drawing.Point(511, 78)
        Me.lblKomokuBango3.Name = "lblKomokuBango3"
        Me.lblKomokuBango3.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango3.TabIndex = 10
        Me.lblKomokuBango3.Text = "③"
        '
        'lblKomokuBango2
        '
        Appearance78.BorderColor = System.Drawing.Color.Black
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblKomokuBango2.Appearance = Appearance78
        Me.lblKomokuBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango2.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango2.Location = New System.Drawing.Point(511, 39)
        Me.lblKomokuBango2.Name = "lblKomokuBango2"
        Me.lblKomokuBango2.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango2.TabIndex = 6
        Me.lblKomokuBango2.Text = "②"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine7.Location = New System.Drawing.Point(535, 117)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine7.TabIndex = 15
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine5.Location = New System.Drawing.Point(535, 78)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine5.TabIndex = 11
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine4.Location = New System.Drawing.Point(535, 39)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine4.TabIndex = 7
        Me.JalnorexLine4.TabStop = False
        '
        'lblFhyo5Kingaku1
        '
        Appearance79.BorderColor = System.Drawing.Color.Black
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku1.Appearance = Appearance79
        Me.lblFhyo5Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku1.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku1.JustifyFull = True
        Me.lblFhyo5Kingaku1.JustifyPaddingLeft = 15
        Me.lblFhyo5Kingaku1.JustifyPaddingRight = 10
        Me.lblFhyo5Kingaku1.Location = New System.Drawing.Point(0, -1)
        Me.lblFhyo5Kingaku1.Name = "lblFhyo5Kingaku1"
        Me.lblFhyo5Kingaku1.Size = New System.Drawing.Size(512, 41)
        Me.lblFhyo5Kingaku1.TabIndex = 1
        Me.lblFhyo5Kingaku1.Text = "課税標準額に対する消費税額（申告書②欄の金額）"
        '
        'lblKomokuBango1
        '
        Appearance80.BorderColor = System.Drawing.Color.Black
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblKomokuBango1.Appearance = Appearance80
        Me.lblKomokuBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango1.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango1.Location = New System.Drawing.Point(511, -1)
        Me.lblKomokuBango1.Name = "lblKomokuBango1"
        Me.lblKomokuBango1.Size = New System.Drawing.Size(25, 41)
        Me.lblKomokuBango1.TabIndex = 2
        Me.lblKomokuBango1.Text = "①"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine6.Location = New System.Drawing.Point(535, -1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(202, 41)
        Me.JalnorexLine6.TabIndex = 3
        Me.JalnorexLine6.TabStop = False
        '
        'lblKomokuBango25
        '
        Appearance81.BorderColor = System.Drawing.Color.Black
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblKomokuBango25.Appearance = Appearance81
        Me.lblKomokuBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango25.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango25.Location = New System.Drawing.Point(534, 727)
        Me.lblKomokuBango25.Name = "lblKomokuBango25"
        Me.lblKomokuBango25.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango25.TabIndex = 114
        Me.lblKomokuBango25.Text = "25"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 195)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(536, 920)
        Me.JalnorexLine12.TabIndex = 36
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine45.Location = New System.Drawing.Point(414, 273)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine45.TabIndex = 608
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine38.Location = New System.Drawing.Point(238, 234)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine38.TabIndex = 601
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine2.Location = New System.Drawing.Point(24, 195)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(25, 274)
        Me.JalnorexLine2.TabIndex = 594
        Me.JalnorexLine2.TabStop = False
        '
        'lblKomokuBango27
        '
        Appearance82.BorderColor = System.Drawing.Color.Black
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblKomokuBango27.Appearance = Appearance82
        Me.lblKomokuBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango27.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango27.Location = New System.Drawing.Point(534, 785)
        Me.lblKomokuBango27.Name = "lblKomokuBango27"
        Me.lblKomokuBango27.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango27.TabIndex = 645
        Me.lblKomokuBango27.Text = "27"
        '
        'lblKomokuBango28
        '
        Appearance83.BorderColor = System.Drawing.Color.Black
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblKomokuBango28.Appearance = Appearance83
        Me.lblKomokuBango28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango28.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango28.Location = New System.Drawing.Point(534, 814)
        Me.lblKomokuBango28.Name = "lblKomokuBango28"
        Me.lblKomokuBango28.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango28.TabIndex = 647
        Me.lblKomokuBango28.Text = "28"
        '
        'lblKomokuBango24
        '
        Appearance84.BorderColor = System.Drawing.Color.Black
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblKomokuBango24.Appearance = Appearance84
        Me.lblKomokuBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango24.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango24.Location = New System.Drawing.Point(535, 698)
        Me.lblKomokuBango24.Name = "lblKomokuBango24"
        Me.lblKomokuBango24.Size = New System.Drawing.Size(25, 30)
        Me.lblKomokuBango24.TabIndex = 112
        Me.lblKomokuBango24.Text = "24"
        '
        'lblKomokuBango29
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblKomokuBango29.Appearance = Appearance85
        Me.lblKomokuBango29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango29.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango29.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango29.Location = New System.Drawing.Point(534, 843)
        Me.lblKomokuBango29.Name = "lblKomokuBango29"
        Me.lblKomokuBango29.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango29.TabIndex = 649
        Me.lblKomokuBango29.Text = "29"
        '
        'lblKomokuBango31
        '
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblKomokuBango31.Appearance = Appearance86
        Me.lblKomokuBango31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango31.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango31.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango31.Location = New System.Drawing.Point(534, 901)
        Me.lblKomokuBango31.Name = "lblKomokuBango31"
        Me.lblKomokuBango31.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango31.TabIndex = 1791
        Me.lblKomokuBango31.Text = "31"
        '
        'lblKomokuBango32
        '
        Appearance87.BorderColor = System.Drawing.Color.Black
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblKomokuBango32.Appearance = Appearance87
        Me.lblKomokuBango32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango32.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango32.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango32.Location = New System.Drawing.Point(534, 930)
        Me.lblKomokuBango32.Name = "lblKomokuBango32"
        Me.lblKomokuBango32.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango32.TabIndex = 1793
        Me.lblKomokuBango32.Text = "32"
        '
        'lblKomokuBango33
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblKomokuBango33.Appearance = Appearance88
        Me.lblKomokuBango33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango33.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango33.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango33.Location = New System.Drawing.Point(534, 959)
        Me.lblKomokuBango33.Name = "lblKomokuBango33"
        Me.lblKomokuBango33.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango33.TabIndex = 1794
        Me.lblKomokuBango33.Text = "33"
        '
        'lblKomokuBango34
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblKomokuBango34.Appearance = Appearance89
        Me.lblKomokuBango34.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango34.BorderStyleOuter = Global.Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango34.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango34.Location = New System.Drawing.Point(534, 988)
        Me.lblKomokuBango34.Name = "lblKomokuBango34"
    End Sub

End Class
