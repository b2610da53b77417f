Partial Public Class frmShz8PerFuhyo5
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSolidLine
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(736, -2)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 918)
        Me.JalnorexLine36.TabIndex = 535
        Me.JalnorexLine36.TabStop = False
        '
        'lblKeisanshiki9
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki9.Appearance = Appearance1
        Me.lblKeisanshiki9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki9.JustifyFull = True
        Me.lblKeisanshiki9.JustifyPaddingLeft = 10
        Me.lblKeisanshiki9.JustifyPaddingRight = 10
        Me.lblKeisanshiki9.Location = New System.Drawing.Point(212, 817)
        Me.lblKeisanshiki9.Name = "lblKeisanshiki9"
        Me.lblKeisanshiki9.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki9.TabIndex = 642
        Me.lblKeisanshiki9.Text = "④Ｘ〔⑮Ｘ70％＋（⑫－⑮）Ｘ50％〕／⑫"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalMiddle
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(-1, 914)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(739, 2)
        Me.JalnorexLine37.TabIndex = 536
        Me.JalnorexLine37.TabStop = False
        '
        'lblKeisanshiki8
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki8.Appearance = Appearance2
        Me.lblKeisanshiki8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki8.JustifyFull = True
        Me.lblKeisanshiki8.JustifyPaddingLeft = 10
        Me.lblKeisanshiki8.JustifyPaddingRight = 10
        Me.lblKeisanshiki8.Location = New System.Drawing.Point(212, 788)
        Me.lblKeisanshiki8.Name = "lblKeisanshiki8"
        Me.lblKeisanshiki8.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki8.TabIndex = 641
        Me.lblKeisanshiki8.Text = "④Ｘ〔⑮Ｘ70％＋（⑫－⑮）Ｘ60％〕／⑫"
        '
        'lblKomokuBango14
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKomokuBango14.Appearance = Appearance3
        Me.lblKomokuBango14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango14.Location = New System.Drawing.Point(535, 312)
        Me.lblKomokuBango14.Name = "lblKomokuBango14"
        Me.lblKomokuBango14.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango14.TabIndex = 44
        Me.lblKomokuBango14.Text = "⑭"
        '
        'lblFhyo5Kingaku3
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku3.Appearance = Appearance4
        Me.lblFhyo5Kingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Kingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku3.JustifyFull = True
        Me.lblFhyo5Kingaku3.JustifyPaddingLeft = 15
        Me.lblFhyo5Kingaku3.JustifyPaddingRight = 10
        Me.lblFhyo5Kingaku3.Location = New System.Drawing.Point(0, 78)
        Me.lblFhyo5Kingaku3.Name = "lblFhyo5Kingaku3"
        Me.lblFhyo5Kingaku3.Size = New System.Drawing.Size(512, 40)
        Me.lblFhyo5Kingaku3.TabIndex = 9
        Me.lblFhyo5Kingaku3.Text = "売上対価の返還等に係る消費税額（申告書⑤欄の金額）"
        '
        'lblFhyo5Kingaku1
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo5Kingaku1.Appearance = Appearance5
        Me.lblFhyo5Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        'lblFhyo5Sanshutsu18Unit
        '
        Me.lblFhyo5Sanshutsu18Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu18Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu18Unit.Location = New System.Drawing.Point(716, 509)
        Me.lblFhyo5Sanshutsu18Unit.Name = "lblFhyo5Sanshutsu18Unit"
        Me.lblFhyo5Sanshutsu18Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5Sanshutsu18Unit.TabIndex = 1772
        Me.lblFhyo5Sanshutsu18Unit.Text = "円"
        '
        'lblFhyo5KazeiUriage6Unit
        '
        Me.lblFhyo5KazeiUriage6Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage6Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage6Unit.Location = New System.Drawing.Point(394, 236)
        Me.lblFhyo5KazeiUriage6Unit.Name = "lblFhyo5KazeiUriage6Unit"
        Me.lblFhyo5KazeiUriage6Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5KazeiUriage6Unit.TabIndex = 1771
        Me.lblFhyo5KazeiUriage6Unit.Text = "円"
        '
        'lblFhyo5Shouhizei12Unit
        '
        Me.lblFhyo5Shouhizei12Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Shouhizei12Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Shouhizei12Unit.Location = New System.Drawing.Point(716, 236)
        Me.lblFhyo5Shouhizei12Unit.Name = "lblFhyo5Shouhizei12Unit"
        Me.lblFhyo5Shouhizei12Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5Shouhizei12Unit.TabIndex = 1770
        Me.lblFhyo5Shouhizei12Unit.Text = "円"
        '
        'lblFhyo5Kingaku1Unit
        '
        Me.lblFhyo5Kingaku1Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku1Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku1Unit.Location = New System.Drawing.Point(716, 1)
        Me.lblFhyo5Kingaku1Unit.Name = "lblFhyo5Kingaku1Unit"
        Me.lblFhyo5Kingaku1Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5Kingaku1Unit.TabIndex = 1768
        Me.lblFhyo5Kingaku1Unit.Text = "円"
        '
        'lblFhyo5KazeiUriage11x2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage11x2.Appearance = Appearance6
        Me.lblFhyo5KazeiUriage11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage11x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage11x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage11x2.Location = New System.Drawing.Point(128, 430)
        Me.lblFhyo5KazeiUriage11x2.Name = "lblFhyo5KazeiUriage11x2"
        Me.lblFhyo5KazeiUriage11x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage11x2.TabIndex = 750
        Me.lblFhyo5KazeiUriage11x2.Text = "サービス業等"
        '
        'lblFhyo5KazeiUriage10x2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage10x2.Appearance = Appearance7
        Me.lblFhyo5KazeiUriage10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage10x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage10x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage10x2.Location = New System.Drawing.Point(128, 391)
        Me.lblFhyo5KazeiUriage10x2.Name = "lblFhyo5KazeiUriage10x2"
        Me.lblFhyo5KazeiUriage10x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage10x2.TabIndex = 749
        Me.lblFhyo5KazeiUriage10x2.Text = "その他"
        '
        'lblFhyo5KazeiUriage9x2
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage9x2.Appearance = Appearance8
        Me.lblFhyo5KazeiUriage9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage9x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage9x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage9x2.Location = New System.Drawing.Point(128, 352)
        Me.lblFhyo5KazeiUriage9x2.Name = "lblFhyo5KazeiUriage9x2"
        Me.lblFhyo5KazeiUriage9x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage9x2.TabIndex = 748
        Me.lblFhyo5KazeiUriage9x2.Text = "製造業等"
        '
        'lblFhyo5KazeiUriage8x2
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage8x2.Appearance = Appearance9
        Me.lblFhyo5KazeiUriage8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage8x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage8x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage8x2.Location = New System.Drawing.Point(128, 313)
        Me.lblFhyo5KazeiUriage8x2.Name = "lblFhyo5KazeiUriage8x2"
        Me.lblFhyo5KazeiUriage8x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage8x2.TabIndex = 747
        Me.lblFhyo5KazeiUriage8x2.Text = "小売業"
        '
        'lblFhyo5KazeiUriage7x2
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage7x2.Appearance = Appearance10
        Me.lblFhyo5KazeiUriage7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage7x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage7x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage7x2.Location = New System.Drawing.Point(128, 274)
        Me.lblFhyo5KazeiUriage7x2.Name = "lblFhyo5KazeiUriage7x2"
        Me.lblFhyo5KazeiUriage7x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage7x2.TabIndex = 746
        Me.lblFhyo5KazeiUriage7x2.Text = "卸売業"
        '
        'lblFhyo5Shouhizei16x3
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo5Shouhizei16x3.Appearance = Appearance11
        Me.lblFhyo5Shouhizei16x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Shouhizei16x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5Shouhizei16x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Shouhizei16x3.Location = New System.Drawing.Point(206, 430)
        Me.lblFhyo5Shouhizei16x3.Name = "lblFhyo5Shouhizei16x3"
        Me.lblFhyo5Shouhizei16x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5Shouhizei16x3.TabIndex = 745
        Me.lblFhyo5Shouhizei16x3.Text = ")"
        '
        'lblFhyo5KazeiUriage10x3
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage10x3.Appearance = Appearance12
        Me.lblFhyo5KazeiUriage10x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage10x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage10x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage10x3.Location = New System.Drawing.Point(206, 391)
        Me.lblFhyo5KazeiUriage10x3.Name = "lblFhyo5KazeiUriage10x3"
        Me.lblFhyo5KazeiUriage10x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage10x3.TabIndex = 744
        Me.lblFhyo5KazeiUriage10x3.Text = ")"
        '
        'lblFhyo5KazeiUriage9x3
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage9x3.Appearance = Appearance13
        Me.lblFhyo5KazeiUriage9x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage9x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage9x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage9x3.Location = New System.Drawing.Point(206, 352)
        Me.lblFhyo5KazeiUriage9x3.Name = "lblFhyo5KazeiUriage9x3"
        Me.lblFhyo5KazeiUriage9x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage9x3.TabIndex = 743
        Me.lblFhyo5KazeiUriage9x3.Text = ")"
        '
        'lblFhyo5KazeiUriage8x3
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage8x3.Appearance = Appearance14
        Me.lblFhyo5KazeiUriage8x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage8x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage8x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage8x3.Location = New System.Drawing.Point(206, 313)
        Me.lblFhyo5KazeiUriage8x3.Name = "lblFhyo5KazeiUriage8x3"
        Me.lblFhyo5KazeiUriage8x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage8x3.TabIndex = 742
        Me.lblFhyo5KazeiUriage8x3.Text = ")"
        '
        'lblFhyo5KazeiUriage7x3
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage7x3.Appearance = Appearance15
        Me.lblFhyo5KazeiUriage7x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage7x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage7x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage7x3.Location = New System.Drawing.Point(206, 274)
        Me.lblFhyo5KazeiUriage7x3.Name = "lblFhyo5KazeiUriage7x3"
        Me.lblFhyo5KazeiUriage7x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage7x3.TabIndex = 33
        Me.lblFhyo5KazeiUriage7x3.Text = ")"
        '
        'lblFhyo5KazeiUriage10x1
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage10x1.Appearance = Appearance16
        Me.lblFhyo5KazeiUriage10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage10x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage10x1.Location = New System.Drawing.Point(49, 391)
        Me.lblFhyo5KazeiUriage10x1.Name = "lblFhyo5KazeiUriage10x1"
        Me.lblFhyo5KazeiUriage10x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage10x1.TabIndex = 53
        Me.lblFhyo5KazeiUriage10x1.Text = "第四種事業("
        '
        'lblFhyo5KazeiUriage9x1
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage9x1.Appearance = Appearance17
        Me.lblFhyo5KazeiUriage9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage9x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage9x1.Location = New System.Drawing.Point(49, 352)
        Me.lblFhyo5KazeiUriage9x1.Name = "lblFhyo5KazeiUriage9x1"
        Me.lblFhyo5KazeiUriage9x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage9x1.TabIndex = 46
        Me.lblFhyo5KazeiUriage9x1.Text = "第三種事業("
        '
        'lblFhyo5KazeiUriage8x1
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage8x1.Appearance = Appearance18
        Me.lblFhyo5KazeiUriage8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage8x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage8x1.Location = New System.Drawing.Point(49, 313)
        Me.lblFhyo5KazeiUriage8x1.Name = "lblFhyo5KazeiUriage8x1"
        Me.lblFhyo5KazeiUriage8x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage8x1.TabIndex = 40
        Me.lblFhyo5KazeiUriage8x1.Text = "第二種事業("
        '
        'lblFhyo5KazeiUriage7x1
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage7x1.Appearance = Appearance19
        Me.lblFhyo5KazeiUriage7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage7x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage7x1.Location = New System.Drawing.Point(49, 274)
        Me.lblFhyo5KazeiUriage7x1.Name = "lblFhyo5KazeiUriage7x1"
        Me.lblFhyo5KazeiUriage7x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage7x1.TabIndex = 33
        Me.lblFhyo5KazeiUriage7x1.Text = "第一種事業("
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_DottedLine
        Me.JalnorexLine54.Location = New System.Drawing.Point(48, 390)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine54.TabIndex = 741
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_DottedLine
        Me.JalnorexLine53.Location = New System.Drawing.Point(48, 351)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine53.TabIndex = 740
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_DottedLine
        Me.JalnorexLine52.Location = New System.Drawing.Point(48, 312)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine52.TabIndex = 739
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_DottedLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(48, 273)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine51.TabIndex = 738
        Me.JalnorexLine51.TabStop = False
        '
        'lblFhyo5KazeiUriage11x1
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage11x1.Appearance = Appearance20
        Me.lblFhyo5KazeiUriage11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage11x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage11x1.Location = New System.Drawing.Point(49, 430)
        Me.lblFhyo5KazeiUriage11x1.Name = "lblFhyo5KazeiUriage11x1"
        Me.lblFhyo5KazeiUriage11x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage11x1.TabIndex = 60
        Me.lblFhyo5KazeiUriage11x1.Text = "第五種事業("
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_DottedLine
        Me.JalnorexLine50.Location = New System.Drawing.Point(48, 429)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine50.TabIndex = 737
        Me.JalnorexLine50.TabStop = False
        '
        'txtFhyo5Shouhizei17
        '
        Me.txtFhyo5Shouhizei17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearNullValue
        Me.txtFhyo5Shouhizei17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei17.Location = New System.Drawing.Point(568, 437)
        Me.txtFhyo5Shouhizei17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei17.Name = "txtFhyo5Shouhizei17"
        Me.txtFhyo5Shouhizei17.ReadOnly = True
        Me.txtFhyo5Shouhizei17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei17.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei17.TabIndex = 22
        Me.txtFhyo5Shouhizei17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5Shouhizei17.Value = Nothing
        '
        'txtFhyo5Shouhizei14
        '
        Me.txtFhyo5Shouhizei14.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearNullValue
        Me.txtFhyo5Shouhizei14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei14.Location = New System.Drawing.Point(568, 320)
        Me.txtFhyo5Shouhizei14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei14.Name = "txtFhyo5Shouhizei14"
        Me.txtFhyo5Shouhizei14.ReadOnly = True
        Me.txtFhyo5Shouhizei14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei14.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei14.TabIndex = 13
        Me.txtFhyo5Shouhizei14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5Shouhizei14.Value = Nothing
        '
        'txtFhyo5Shouhizei13
        '
        Me.txtFhyo5Shouhizei13.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearNullValue
        Me.txtFhyo5Shouhizei13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei13.Location = New System.Drawing.Point(568, 280)
        Me.txtFhyo5Shouhizei13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei13.Name = "txtFhyo5Shouhizei13"
        Me.txtFhyo5Shouhizei13.ReadOnly = True
        Me.txtFhyo5Shouhizei13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei13.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei13.TabIndex = 10
        Me.txtFhyo5Shouhizei13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5Shouhizei13.Value = Nothing
        '
        'txtFhyo5Shouhizei15
        '
        Me.txtFhyo5Shouhizei15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearNullValue
        Me.txtFhyo5Shouhizei15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei15.Location = New System.Drawing.Point(568, 360)
        Me.txtFhyo5Shouhizei15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei15.Name = "txtFhyo5Shouhizei15"
        Me.txtFhyo5Shouhizei15.ReadOnly = True
        Me.txtFhyo5Shouhizei15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Shouhizei15.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei15.TabIndex = 16
        Me.txtFhyo5Shouhizei15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5Shouhizei15.Value = Nothing
        '
        'txtFhyo5Sanshutsu30Select
        '
        Me.txtFhyo5Sanshutsu30Select.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu30Select.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu30Select.ClearAction = GrapeCity.Win.Input.ClearAction.ClearNullValue
        Me.txtFhyo5Sanshutsu30Select.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFhyo5Sanshutsu30Select.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5Sanshutsu30Select.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu30Select.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu30Select.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
    End Sub

End Class
