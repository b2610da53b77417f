Partial Public Class frmShzShireKojoMeisaiHojin
    Inherits frmShzTreePageBase

    '''<summary>
    ''' InitializeComponentの分割
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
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
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine19.TabIndex = 31
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(257, 195)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine18.TabIndex = 30
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(625, 156)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine17.TabIndex = 29
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(441, 156)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine16.TabIndex = 28
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(257, 156)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine15.TabIndex = 27
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(625, 117)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine14.TabIndex = 26
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(441, 117)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine13.TabIndex = 25
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(257, 117)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine12.TabIndex = 24
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(625, 78)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine11.TabIndex = 23
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(441, 78)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine10.TabIndex = 22
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(257, 78)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(185, 42)
        Me.JalnorexLine9.TabIndex = 21
        Me.JalnorexLine9.TabStop = False
        '
        'lblKojoTorihikiKingaku
        '
        Me.lblKojoTorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTorihikiKingaku.Location = New System.Drawing.Point(2, 5)
        Me.lblKojoTorihikiKingaku.Name = "lblKojoTorihikiKingaku"
        Me.lblKojoTorihikiKingaku.Size = New System.Drawing.Size(206, 16)
        Me.lblKojoTorihikiKingaku.TabIndex = 16
        Me.lblKojoTorihikiKingaku.Text = "１　控除対象取引金額"
        '
        'lblNo4
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = appearance1
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(227, 195)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(31, 40)
        Me.lblNo4.TabIndex = 15
        Me.lblNo4.Text = "④"
        '
        'lblNo3
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = appearance2
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(227, 156)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(31, 40)
        Me.lblNo3.TabIndex = 14
        Me.lblNo3.Text = "③"
        '
        'lblNo2
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = appearance3
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(227, 117)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(31, 40)
        Me.lblNo2.TabIndex = 13
        Me.lblNo2.Text = "②"
        '
        'lblNo1
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = appearance4
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(227, 78)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(31, 40)
        Me.lblNo1.TabIndex = 12
        Me.lblNo1.Text = "①"
        '
        'lblHanbaihi
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblHanbaihi.Appearance = appearance5
        Me.lblHanbaihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHanbaihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHanbaihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanbaihi.JustifyFull = True
        Me.lblHanbaihi.JustifyPaddingLeft = 10
        Me.lblHanbaihi.JustifyPaddingRight = 10
        Me.lblHanbaihi.Location = New System.Drawing.Point(31, 117)
        Me.lblHanbaihi.Name = "lblHanbaihi"
        Me.lblHanbaihi.Size = New System.Drawing.Size(197, 40)
        Me.lblHanbaihi.TabIndex = 3
        Me.lblHanbaihi.Text = "販売費・一般管理費"
        '
        'lblSonekikamoku
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblSonekikamoku.Appearance = appearance6
        Me.lblSonekikamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonekikamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSonekikamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonekikamoku.Location = New System.Drawing.Point(1, 78)
        Me.lblSonekikamoku.Name = "lblSonekikamoku"
        Me.lblSonekikamoku.Size = New System.Drawing.Size(31, 196)
        Me.lblSonekikamoku.TabIndex = 1
        Me.lblSonekikamoku.Text = "損益科目"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 528)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(239, 32)
        Me.JalnorexLine53.TabIndex = 94
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(1, 559)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(239, 33)
        Me.JalnorexLine54.TabIndex = 95
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(242, 528)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(80, 64)
        Me.JalnorexLine55.TabIndex = 97
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(111, 671)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine61.TabIndex = 108
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.LineWidth = 2
        Me.JalnorexLine82.Location = New System.Drawing.Point(0, 631)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(808, 532)
        Me.JalnorexLine82.TabIndex = 130
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.LineWidth = 2
        Me.JalnorexLine83.Location = New System.Drawing.Point(0, 527)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(689, 66)
        Me.JalnorexLine83.TabIndex = 131
        Me.JalnorexLine83.TabStop = False
        '
        'lblKbn
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = appearance7
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.Location = New System.Drawing.Point(1, 25)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(257, 54)
        Me.lblKbn.TabIndex = 0
        Me.lblKbn.Text = "区　　分"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diag_RD
        Me.JalnorexLine25.Location = New System.Drawing.Point(248, 236)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(376, 37)
        Me.JalnorexLine25.TabIndex = 1319
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(257, 234)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(375, 40)
        Me.JalnorexLine24.TabIndex = 4
        Me.JalnorexLine24.TabStop = False
        '
        'lblSonota
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblSonota.Appearance = appearance8
        Me.lblSonota.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonota.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonota.JustifyFull = True
        Me.lblSonota.JustifyPaddingLeft = 10
        Me.lblSonota.JustifyPaddingRight = 10
        Me.lblSonota.Location = New System.Drawing.Point(30, 195)
        Me.lblSonota.Name = "lblSonota"
        Me.lblSonota.Size = New System.Drawing.Size(198, 40)
        Me.lblSonota.TabIndex = 1438
        Me.lblSonota.Text = "その他"
        '
        'lblEigyogaiHiyo
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblEigyogaiHiyo.Appearance = appearance9
        Me.lblEigyogaiHiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEigyogaiHiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEigyogaiHiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEigyogaiHiyo.JustifyFull = True
        Me.lblEigyogaiHiyo.JustifyPaddingLeft = 10
        Me.lblEigyogaiHiyo.JustifyPaddingRight = 10
        Me.lblEigyogaiHiyo.Location = New System.Drawing.Point(30, 156)
        Me.lblEigyogaiHiyo.Name = "lblEigyogaiHiyo"
        Me.lblEigyogaiHiyo.Size = New System.Drawing.Size(198, 40)
        Me.lblEigyogaiHiyo.TabIndex = 1439
        Me.lblEigyogaiHiyo.Text = "営業外費用"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 24)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(811, 466)
        Me.JalnorexLine1.TabIndex = 1334
        Me.JalnorexLine1.TabStop = False
        '
        'lblTani
        '
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(736, 16)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(104, 24)
        Me.lblTani.TabIndex = 69
        Me.lblTani.Text = "単位：千円"
        '
        'lblShinChuki
        '
        appearance10.ForeColor = System.Drawing.Color.Red
        appearance10.ForeColorDisabled = System.Drawing.Color.Red
        appearance10.TextVAlignAsString = "Middle"
        Me.lblShinChuki.Appearance = appearance10
        Me.lblShinChuki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinChuki.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinChuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinChuki.Location = New System.Drawing.Point(16, 33)
        Me.lblShinChuki.Name = "lblShinChuki"
        Me.lblShinChuki.Size = New System.Drawing.Size(464, 40)
        Me.lblShinChuki.TabIndex = 70
        Me.lblShinChuki.Text = "「消費税の還付申告に関する明細書(新様式)」を使用する際は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【帳表様式選択】画面にて設定をおこなってください。"
        '
        'frmShzShireKojoMeisaiHojin
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblShinChuki)
        Me.Controls.Add(Me.lblTani)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblKojinJigyosha)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "frmShzShireKojoMeisaiHojin"
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblKojinJigyosha, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTani, 0)
        Me.Controls.SetChildIndex(Me.lblShinChuki, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.txtShiireKojo9TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo7Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo7I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo6Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo6I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo4Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo4I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo2Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo2I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo1Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo1I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo8TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo7TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo6TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikiKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo5TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo4TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo3TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo3Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo3I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo2TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMenzeiTorihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSetsubitoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSonota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo1TorihikiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
