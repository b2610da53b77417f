Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerFuhyo5
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance593 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance594 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance595 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance596 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance597 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance598 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance599 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance600 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance601 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance602 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance603 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance604 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance605 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance606 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance607 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance608 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance609 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance610 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance611 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance612 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance613 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance614 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance615 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance616 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance617 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance618 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKomokuBango28
        '
        Me.lblKomokuBango28.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango28.TabIndex = 647
        Me.lblKomokuBango28.Text = "28"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine26.Location = New System.Drawing.Point(559, 817)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine26.TabIndex = 646
        Me.JalnorexLine26.TabStop = False
        '
        'lblKomokuBango27
        '
        appearance592.BorderColor = System.Drawing.Color.Black
        appearance592.TextHAlignAsString = "Center"
        appearance592.TextVAlignAsString = "Middle"
        Me.lblKomokuBango27.Appearance = appearance592
        Me.lblKomokuBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango27.Location = New System.Drawing.Point(534, 788)
        Me.lblKomokuBango27.Name = "lblKomokuBango27"
        Me.lblKomokuBango27.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango27.TabIndex = 645
        Me.lblKomokuBango27.Text = "27"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine25.Location = New System.Drawing.Point(559, 788)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine25.TabIndex = 644
        Me.JalnorexLine25.TabStop = False
        '
        'lblKeisanshiki10
        '
        appearance593.BorderColor = System.Drawing.Color.Black
        appearance593.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki10.Appearance = appearance593
        Me.lblKeisanshiki10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki10.JustifyFull = True
        Me.lblKeisanshiki10.JustifyPaddingLeft = 10
        Me.lblKeisanshiki10.JustifyPaddingRight = 10
        Me.lblKeisanshiki10.Location = New System.Drawing.Point(212, 846)
        Me.lblKeisanshiki10.Name = "lblKeisanshiki10"
        Me.lblKeisanshiki10.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki10.TabIndex = 643
        Me.lblKeisanshiki10.Text = "④Ｘ〔⑯Ｘ60％＋（⑫－⑯）Ｘ50％〕／⑫"
        '
        'lblKeisanshiki7
        '
        appearance594.BorderColor = System.Drawing.Color.Black
        appearance594.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki7.Appearance = appearance594
        Me.lblKeisanshiki7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki7.JustifyFull = True
        Me.lblKeisanshiki7.JustifyPaddingLeft = 10
        Me.lblKeisanshiki7.JustifyPaddingRight = 10
        Me.lblKeisanshiki7.Location = New System.Drawing.Point(212, 759)
        Me.lblKeisanshiki7.Name = "lblKeisanshiki7"
        Me.lblKeisanshiki7.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki7.TabIndex = 640
        Me.lblKeisanshiki7.Text = "④Ｘ〔⑭Ｘ80％＋（⑫－⑭）Ｘ50％〕／⑫"
        '
        'lblKeisanshiki6
        '
        appearance595.BorderColor = System.Drawing.Color.Black
        appearance595.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki6.Appearance = appearance595
        Me.lblKeisanshiki6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki6.JustifyFull = True
        Me.lblKeisanshiki6.JustifyPaddingLeft = 10
        Me.lblKeisanshiki6.JustifyPaddingRight = 10
        Me.lblKeisanshiki6.Location = New System.Drawing.Point(212, 730)
        Me.lblKeisanshiki6.Name = "lblKeisanshiki6"
        Me.lblKeisanshiki6.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki6.TabIndex = 639
        Me.lblKeisanshiki6.Text = "④Ｘ〔⑭Ｘ80％＋（⑫－⑭）Ｘ60％〕／⑫"
        '
        'lblKeisanshiki5
        '
        appearance596.BorderColor = System.Drawing.Color.Black
        appearance596.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki5.Appearance = appearance596
        Me.lblKeisanshiki5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki5.JustifyFull = True
        Me.lblKeisanshiki5.JustifyPaddingLeft = 10
        Me.lblKeisanshiki5.JustifyPaddingRight = 10
        Me.lblKeisanshiki5.Location = New System.Drawing.Point(212, 701)
        Me.lblKeisanshiki5.Name = "lblKeisanshiki5"
        Me.lblKeisanshiki5.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki5.TabIndex = 638
        Me.lblKeisanshiki5.Text = "④Ｘ〔⑭Ｘ80％＋（⑫－⑭）Ｘ70％〕／⑫"
        '
        'lblKeisanshiki4
        '
        appearance597.BorderColor = System.Drawing.Color.Black
        appearance597.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki4.Appearance = appearance597
        Me.lblKeisanshiki4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki4.JustifyFull = True
        Me.lblKeisanshiki4.JustifyPaddingLeft = 10
        Me.lblKeisanshiki4.JustifyPaddingRight = 10
        Me.lblKeisanshiki4.Location = New System.Drawing.Point(212, 672)
        Me.lblKeisanshiki4.Name = "lblKeisanshiki4"
        Me.lblKeisanshiki4.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki4.TabIndex = 637
        Me.lblKeisanshiki4.Text = "④Ｘ〔⑬Ｘ90％＋（⑫－⑬）Ｘ50％〕／⑫"
        '
        'lblKeisanshiki3
        '
        appearance598.BorderColor = System.Drawing.Color.Black
        appearance598.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki3.Appearance = appearance598
        Me.lblKeisanshiki3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki3.JustifyFull = True
        Me.lblKeisanshiki3.JustifyPaddingLeft = 10
        Me.lblKeisanshiki3.JustifyPaddingRight = 10
        Me.lblKeisanshiki3.Location = New System.Drawing.Point(212, 643)
        Me.lblKeisanshiki3.Name = "lblKeisanshiki3"
        Me.lblKeisanshiki3.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki3.TabIndex = 636
        Me.lblKeisanshiki3.Text = "④Ｘ〔⑬Ｘ90％＋（⑫－⑬）Ｘ60％〕／⑫"
        '
        'lblKeisanshiki2
        '
        appearance599.BorderColor = System.Drawing.Color.Black
        appearance599.TextVAlignAsString = "Middle"
        Me.lblKeisanshiki2.Appearance = appearance599
        Me.lblKeisanshiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanshiki2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisanshiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanshiki2.JustifyFull = True
        Me.lblKeisanshiki2.JustifyPaddingLeft = 10
        Me.lblKeisanshiki2.JustifyPaddingRight = 10
        Me.lblKeisanshiki2.Location = New System.Drawing.Point(212, 614)
        Me.lblKeisanshiki2.Name = "lblKeisanshiki2"
        Me.lblKeisanshiki2.Size = New System.Drawing.Size(324, 30)
        Me.lblKeisanshiki2.TabIndex = 635
        Me.lblKeisanshiki2.Text = "④Ｘ〔⑬Ｘ90％＋（⑫－⑬）Ｘ70％〕／⑫"
        '
        'lblFhyo5Sanshutsu29x1
        '
        appearance600.BorderColor = System.Drawing.Color.Black
        appearance600.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu29x1.Appearance = appearance600
        Me.lblFhyo5Sanshutsu29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu29x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu29x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu29x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu29x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu29x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu29x1.Location = New System.Drawing.Point(72, 846)
        Me.lblFhyo5Sanshutsu29x1.Name = "lblFhyo5Sanshutsu29x1"
        Me.lblFhyo5Sanshutsu29x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu29x1.TabIndex = 634
        Me.lblFhyo5Sanshutsu29x1.Text = "（⑩＋⑪）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu28x1
        '
        appearance601.BorderColor = System.Drawing.Color.Black
        appearance601.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu28x1.Appearance = appearance601
        Me.lblFhyo5Sanshutsu28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu28x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu28x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu28x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu28x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu28x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu28x1.Location = New System.Drawing.Point(72, 817)
        Me.lblFhyo5Sanshutsu28x1.Name = "lblFhyo5Sanshutsu28x1"
        Me.lblFhyo5Sanshutsu28x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu28x1.TabIndex = 633
        Me.lblFhyo5Sanshutsu28x1.Text = "（⑨＋⑪）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu27x1
        '
        appearance602.BorderColor = System.Drawing.Color.Black
        appearance602.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu27x1.Appearance = appearance602
        Me.lblFhyo5Sanshutsu27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu27x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu27x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu27x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu27x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu27x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu27x1.Location = New System.Drawing.Point(72, 788)
        Me.lblFhyo5Sanshutsu27x1.Name = "lblFhyo5Sanshutsu27x1"
        Me.lblFhyo5Sanshutsu27x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu27x1.TabIndex = 632
        Me.lblFhyo5Sanshutsu27x1.Text = "（⑨＋⑩）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu26x1
        '
        appearance603.BorderColor = System.Drawing.Color.Black
        appearance603.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu26x1.Appearance = appearance603
        Me.lblFhyo5Sanshutsu26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu26x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu26x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu26x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu26x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu26x1.Location = New System.Drawing.Point(72, 759)
        Me.lblFhyo5Sanshutsu26x1.Name = "lblFhyo5Sanshutsu26x1"
        Me.lblFhyo5Sanshutsu26x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu26x1.TabIndex = 631
        Me.lblFhyo5Sanshutsu26x1.Text = "（⑧＋⑪）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu25x1
        '
        appearance604.BorderColor = System.Drawing.Color.Black
        appearance604.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu25x1.Appearance = appearance604
        Me.lblFhyo5Sanshutsu25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu25x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu25x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu25x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu25x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu25x1.Location = New System.Drawing.Point(72, 730)
        Me.lblFhyo5Sanshutsu25x1.Name = "lblFhyo5Sanshutsu25x1"
        Me.lblFhyo5Sanshutsu25x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu25x1.TabIndex = 630
        Me.lblFhyo5Sanshutsu25x1.Text = "（⑧＋⑩）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu24x1
        '
        appearance605.BorderColor = System.Drawing.Color.Black
        appearance605.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu24x1.Appearance = appearance605
        Me.lblFhyo5Sanshutsu24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu24x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu24x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu24x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu24x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu24x1.Location = New System.Drawing.Point(72, 701)
        Me.lblFhyo5Sanshutsu24x1.Name = "lblFhyo5Sanshutsu24x1"
        Me.lblFhyo5Sanshutsu24x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu24x1.TabIndex = 629
        Me.lblFhyo5Sanshutsu24x1.Text = "（⑧＋⑨）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu23x1
        '
        appearance606.BorderColor = System.Drawing.Color.Black
        appearance606.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu23x1.Appearance = appearance606
        Me.lblFhyo5Sanshutsu23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu23x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu23x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu23x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu23x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu23x1.Location = New System.Drawing.Point(72, 672)
        Me.lblFhyo5Sanshutsu23x1.Name = "lblFhyo5Sanshutsu23x1"
        Me.lblFhyo5Sanshutsu23x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu23x1.TabIndex = 628
        Me.lblFhyo5Sanshutsu23x1.Text = "（⑦＋⑪）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu22x1
        '
        appearance607.BorderColor = System.Drawing.Color.Black
        appearance607.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu22x1.Appearance = appearance607
        Me.lblFhyo5Sanshutsu22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu22x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu22x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu22x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu22x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu22x1.Location = New System.Drawing.Point(72, 643)
        Me.lblFhyo5Sanshutsu22x1.Name = "lblFhyo5Sanshutsu22x1"
        Me.lblFhyo5Sanshutsu22x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu22x1.TabIndex = 627
        Me.lblFhyo5Sanshutsu22x1.Text = "（⑦＋⑩）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu21x1
        '
        appearance608.BorderColor = System.Drawing.Color.Black
        appearance608.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu21x1.Appearance = appearance608
        Me.lblFhyo5Sanshutsu21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu21x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu21x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu21x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu21x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu21x1.Location = New System.Drawing.Point(72, 614)
        Me.lblFhyo5Sanshutsu21x1.Name = "lblFhyo5Sanshutsu21x1"
        Me.lblFhyo5Sanshutsu21x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu21x1.TabIndex = 626
        Me.lblFhyo5Sanshutsu21x1.Text = "（⑦＋⑨）／⑥≧75％"
        '
        'lblFhyo5Sanshutsu20x2
        '
        appearance609.BorderColor = System.Drawing.Color.Black
        appearance609.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu20x2.Appearance = appearance609
        Me.lblFhyo5Sanshutsu20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu20x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu20x2.JustifyFull = True
        Me.lblFhyo5Sanshutsu20x2.JustifyPaddingLeft = 10
        Me.lblFhyo5Sanshutsu20x2.JustifyPaddingRight = 10
        Me.lblFhyo5Sanshutsu20x2.Location = New System.Drawing.Point(212, 585)
        Me.lblFhyo5Sanshutsu20x2.Name = "lblFhyo5Sanshutsu20x2"
        Me.lblFhyo5Sanshutsu20x2.Size = New System.Drawing.Size(324, 30)
        Me.lblFhyo5Sanshutsu20x2.TabIndex = 625
        Me.lblFhyo5Sanshutsu20x2.Text = "④Ｘ〔⑬Ｘ90％＋（⑫－⑬）Ｘ80％〕／⑫"
        '
        'lblFhyo5Sanshutsu20x1
        '
        appearance610.BorderColor = System.Drawing.Color.Black
        appearance610.TextVAlignAsString = "Middle"
        Me.lblFhyo5Sanshutsu20x1.Appearance = appearance610
        Me.lblFhyo5Sanshutsu20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu20x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5Sanshutsu20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu20x1.JustifyFull = True
        Me.lblFhyo5Sanshutsu20x1.JustifyPaddingLeft = 2
        Me.lblFhyo5Sanshutsu20x1.JustifyPaddingRight = 2
        Me.lblFhyo5Sanshutsu20x1.Location = New System.Drawing.Point(72, 585)
        Me.lblFhyo5Sanshutsu20x1.Name = "lblFhyo5Sanshutsu20x1"
        Me.lblFhyo5Sanshutsu20x1.Size = New System.Drawing.Size(141, 30)
        Me.lblFhyo5Sanshutsu20x1.TabIndex = 624
        Me.lblFhyo5Sanshutsu20x1.Text = "（⑦＋⑧）／⑥≧75％"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine24.Location = New System.Drawing.Point(48, 585)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(25, 291)
        Me.JalnorexLine24.TabIndex = 623
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine19.Location = New System.Drawing.Point(24, 546)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(25, 330)
        Me.JalnorexLine19.TabIndex = 622
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine17.Location = New System.Drawing.Point(24, 507)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(512, 40)
        Me.JalnorexLine17.TabIndex = 621
        Me.JalnorexLine17.TabStop = False
        '
        'lblSanshutsugaku
        '
        appearance611.BorderColor = System.Drawing.Color.Black
        appearance611.TextVAlignAsString = "Middle"
        Me.lblSanshutsugaku.Appearance = appearance611
        Me.lblSanshutsugaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanshutsugaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSanshutsugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanshutsugaku.JustifyFull = True
        Me.lblSanshutsugaku.JustifyPaddingLeft = 15
        Me.lblSanshutsugaku.JustifyPaddingRight = 15
        Me.lblSanshutsugaku.Location = New System.Drawing.Point(559, 468)
        Me.lblSanshutsugaku.Name = "lblSanshutsugaku"
        Me.lblSanshutsugaku.Size = New System.Drawing.Size(178, 40)
        Me.lblSanshutsugaku.TabIndex = 68
        Me.lblSanshutsugaku.Text = "算出額"
        '
        'lblKomokuBango17
        '
        appearance612.BorderColor = System.Drawing.Color.Black
        appearance612.TextHAlignAsString = "Center"
        appearance612.TextVAlignAsString = "Middle"
        Me.lblKomokuBango17.Appearance = appearance612
        Me.lblKomokuBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango17.Location = New System.Drawing.Point(535, 429)
        Me.lblKomokuBango17.Name = "lblKomokuBango17"
        Me.lblKomokuBango17.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango17.TabIndex = 65
        Me.lblKomokuBango17.Text = "⑰"
        '
        'lblKomokuBango16
        '
        appearance613.BorderColor = System.Drawing.Color.Black
        appearance613.TextHAlignAsString = "Center"
        appearance613.TextVAlignAsString = "Middle"
        Me.lblKomokuBango16.Appearance = appearance613
        Me.lblKomokuBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango16.Location = New System.Drawing.Point(535, 390)
        Me.lblKomokuBango16.Name = "lblKomokuBango16"
        Me.lblKomokuBango16.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango16.TabIndex = 58
        Me.lblKomokuBango16.Text = "⑯"
        '
        'lblKomokuBango15
        '
        appearance614.BorderColor = System.Drawing.Color.Black
        appearance614.TextHAlignAsString = "Center"
        appearance614.TextVAlignAsString = "Middle"
        Me.lblKomokuBango15.Appearance = appearance614
        Me.lblKomokuBango15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango15.Location = New System.Drawing.Point(535, 351)
        Me.lblKomokuBango15.Name = "lblKomokuBango15"
        Me.lblKomokuBango15.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango15.TabIndex = 51
        Me.lblKomokuBango15.Text = "⑮"
        '
        'lblKomokuBango13
        '
        appearance615.BorderColor = System.Drawing.Color.Black
        appearance615.TextHAlignAsString = "Center"
        appearance615.TextVAlignAsString = "Middle"
        Me.lblKomokuBango13.Appearance = appearance615
        Me.lblKomokuBango13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango13.Location = New System.Drawing.Point(535, 273)
        Me.lblKomokuBango13.Name = "lblKomokuBango13"
        Me.lblKomokuBango13.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango13.TabIndex = 38
        Me.lblKomokuBango13.Text = "⑬"
        '
        'lblKomokuBango12
        '
        appearance616.BorderColor = System.Drawing.Color.Black
        appearance616.TextHAlignAsString = "Center"
        appearance616.TextVAlignAsString = "Middle"
        Me.lblKomokuBango12.Appearance = appearance616
        Me.lblKomokuBango12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango12.Location = New System.Drawing.Point(535, 234)
        Me.lblKomokuBango12.Name = "lblKomokuBango12"
        Me.lblKomokuBango12.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango12.TabIndex = 31
        Me.lblKomokuBango12.Text = "⑫"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine49.Location = New System.Drawing.Point(414, 429)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine49.TabIndex = 41
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine48.Location = New System.Drawing.Point(414, 390)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine48.TabIndex = 56
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine47.Location = New System.Drawing.Point(414, 351)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine47.TabIndex = 49
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine46.Location = New System.Drawing.Point(414, 312)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine46.TabIndex = 609
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine43.Location = New System.Drawing.Point(238, 429)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine43.TabIndex = 606
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine42.Location = New System.Drawing.Point(238, 390)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine42.TabIndex = 605
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine41.Location = New System.Drawing.Point(238, 351)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine41.TabIndex = 604
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine40.Location = New System.Drawing.Point(238, 312)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine40.TabIndex = 603
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = JalnorexLine.LineTypes.Box
        Me.JalnorexLine39.Location = New System.Drawing.Point(238, 273)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine39.TabIndex = 602
        Me.JalnorexLine39.TabStop = False
        '
        'lblKomokuBango22
        '
        appearance617.BorderColor = System.Drawing.Color.Black
        appearance617.TextHAlignAsString = "Center"
        appearance617.TextVAlignAsString = "Middle"
        Me.lblKomokuBango22.Appearance = appearance617
        Me.lblKomokuBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango22.Location = New System.Drawing.Point(534, 643)
        Me.lblKomokuBango22.Name = "lblKomokuBango22"
        Me.lblKomokuBango22.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango22.TabIndex = 108
        Me.lblKomokuBango22.Text = "22"
        '
        'lblKomokuBango23
        '
        appearance618.BorderColor = System.Drawing.Color.Black
        appearance618.TextHAlignAsString = "Center"
        appearance618.TextVAlignAsString = "Middle"
        Me.lblKomokuBango23.Appearance = appearance618
        Me.lblKomokuBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango23.Location = New System.Drawing.Point(534, 672)
        Me.lblKomokuBango23.Name = "lblKomokuBango23"
        Me.lblKomokuBango23.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango23.TabIndex = 110
        Me.lblKomokuBango23.Text = "23"
        '
        'lblFhyo5UriageRate7Unit
        '
        Me.lblFhyo5UriageRate7Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5UriageRate7Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5UriageRate7Unit.Location = New System.Drawing.Point(520, 273)
        Me.lblFhyo5UriageRate7Unit.Name = "lblFhyo5UriageRate7Unit"
        Me.lblFhyo5UriageRate7Unit.Size = New System.Drawing.Size(16, 8)
        Me.lblFhyo5UriageRate7Unit.TabIndex = 563
        Me.lblFhyo5UriageRate7Unit.Text = "％"
        '
        'txtFhyo5Kingaku2
        '
        Me.txtFhyo5Kingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Kingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtFhyo5Kingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5Kingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Kingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5Kingaku2.Location = New System.Drawing.Point(568, 47)
    End Sub

End Class
