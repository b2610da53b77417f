Partial Class frmShzFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.Location = New System.Drawing.Point(559, 390)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine15.TabIndex = 78
        Me.JalnorexLine15.TabStop = false
        '
        'lblNo9
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = Appearance9
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo9.Location = New System.Drawing.Point(214, 351)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(25, 40)
        Me.lblNo9.TabIndex = 77
        Me.lblNo9.Text = "⑨"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine14.Location = New System.Drawing.Point(559, 351)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine14.TabIndex = 76
        Me.JalnorexLine14.TabStop = false
        '
        'lblNo8
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance1
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo8.Location = New System.Drawing.Point(214, 312)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(25, 40)
        Me.lblNo8.TabIndex = 75
        Me.lblNo8.Text = "⑧"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine13.Location = New System.Drawing.Point(559, 312)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine13.TabIndex = 74
        Me.JalnorexLine13.TabStop = false
        '
        'lblJigyoKbnbetuGokeigaku
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKbnbetuGokeigaku.Appearance = Appearance3
        Me.lblJigyoKbnbetuGokeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblJigyoKbnbetuGokeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoKbnbetuGokeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblJigyoKbnbetuGokeigaku.JustifyFull = true
        Me.lblJigyoKbnbetuGokeigaku.Location = New System.Drawing.Point(48, 234)
        Me.lblJigyoKbnbetuGokeigaku.Name = "lblJigyoKbnbetuGokeigaku"
        Me.lblJigyoKbnbetuGokeigaku.Size = New System.Drawing.Size(167, 40)
        Me.lblJigyoKbnbetuGokeigaku.TabIndex = 71
        Me.lblJigyoKbnbetuGokeigaku.Text = "事業区分別の合計額"
        '
        'lblKbn
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance2
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblKbn.JustifyFull = true
        Me.lblKbn.JustifyPaddingLeft = 25
        Me.lblKbn.JustifyPaddingRight = 25
        Me.lblKbn.Location = New System.Drawing.Point(48, 195)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(167, 40)
        Me.lblKbn.TabIndex = 70
        Me.lblKbn.Text = "区分"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine11.Location = New System.Drawing.Point(559, 273)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine11.TabIndex = 67
        Me.JalnorexLine11.TabStop = false
        '
        'lblNo7
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance4
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo7.Location = New System.Drawing.Point(214, 273)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(25, 40)
        Me.lblNo7.TabIndex = 66
        Me.lblNo7.Text = "⑦"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine10.Location = New System.Drawing.Point(559, 234)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine10.TabIndex = 65
        Me.JalnorexLine10.TabStop = false
        '
        'lblNo6
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = Appearance5
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo6.Location = New System.Drawing.Point(214, 234)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(25, 40)
        Me.lblNo6.TabIndex = 64
        Me.lblNo6.Text = "⑥"
        '
        'lblNo5
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance6
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo5.Location = New System.Drawing.Point(511, 156)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(25, 40)
        Me.lblNo5.TabIndex = 62
        Me.lblNo5.Text = "⑤"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine8.Location = New System.Drawing.Point(535, 156)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine8.TabIndex = 61
        Me.JalnorexLine8.TabStop = false
        '
        'lblNo4
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance7
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo4.Location = New System.Drawing.Point(511, 117)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(25, 40)
        Me.lblNo4.TabIndex = 60
        Me.lblNo4.Text = "④"
        '
        'lblNo3
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance8
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo3.Location = New System.Drawing.Point(511, 78)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(25, 40)
        Me.lblNo3.TabIndex = 59
        Me.lblNo3.Text = "③"
        '
        'lblNo2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = Appearance10
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo2.Location = New System.Drawing.Point(511, 39)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(25, 40)
        Me.lblNo2.TabIndex = 58
        Me.lblNo2.Text = "②"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine7.Location = New System.Drawing.Point(535, 117)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine7.TabIndex = 57
        Me.JalnorexLine7.TabStop = false
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine5.Location = New System.Drawing.Point(535, 78)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine5.TabIndex = 56
        Me.JalnorexLine5.TabStop = false
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine4.Location = New System.Drawing.Point(535, 39)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(202, 40)
        Me.JalnorexLine4.TabIndex = 55
        Me.JalnorexLine4.TabStop = false
        '
        'lblUriagetaikaShohizeigaku
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblUriagetaikaShohizeigaku.Appearance = Appearance12
        Me.lblUriagetaikaShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblUriagetaikaShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUriagetaikaShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblUriagetaikaShohizeigaku.JustifyFull = true
        Me.lblUriagetaikaShohizeigaku.JustifyPaddingLeft = 15
        Me.lblUriagetaikaShohizeigaku.JustifyPaddingRight = 10
        Me.lblUriagetaikaShohizeigaku.Location = New System.Drawing.Point(0, 78)
        Me.lblUriagetaikaShohizeigaku.Name = "lblUriagetaikaShohizeigaku"
        Me.lblUriagetaikaShohizeigaku.Size = New System.Drawing.Size(512, 40)
        Me.lblUriagetaikaShohizeigaku.TabIndex = 51
        Me.lblUriagetaikaShohizeigaku.Text = "売上対価の返還等に係る消費税額（申告書⑤欄の金額）"
        '
        'lblKasidaoreKaishuShohizeigaku
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKasidaoreKaishuShohizeigaku.Appearance = Appearance11
        Me.lblKasidaoreKaishuShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblKasidaoreKaishuShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasidaoreKaishuShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblKasidaoreKaishuShohizeigaku.JustifyFull = true
        Me.lblKasidaoreKaishuShohizeigaku.JustifyPaddingLeft = 15
        Me.lblKasidaoreKaishuShohizeigaku.JustifyPaddingRight = 10
        Me.lblKasidaoreKaishuShohizeigaku.Location = New System.Drawing.Point(0, 39)
        Me.lblKasidaoreKaishuShohizeigaku.Name = "lblKasidaoreKaishuShohizeigaku"
        Me.lblKasidaoreKaishuShohizeigaku.Size = New System.Drawing.Size(512, 40)
        Me.lblKasidaoreKaishuShohizeigaku.TabIndex = 50
        Me.lblKasidaoreKaishuShohizeigaku.Text = "貸倒回収額に係る消費税額（申告書③欄の金額）"
        '
        'lblKazeiHyojunShohizeigaku
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojunShohizeigaku.Appearance = Appearance13
        Me.lblKazeiHyojunShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblKazeiHyojunShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiHyojunShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblKazeiHyojunShohizeigaku.JustifyFull = true
        Me.lblKazeiHyojunShohizeigaku.JustifyPaddingLeft = 15
        Me.lblKazeiHyojunShohizeigaku.JustifyPaddingRight = 10
        Me.lblKazeiHyojunShohizeigaku.Location = New System.Drawing.Point(0, -1)
        Me.lblKazeiHyojunShohizeigaku.Name = "lblKazeiHyojunShohizeigaku"
        Me.lblKazeiHyojunShohizeigaku.Size = New System.Drawing.Size(512, 41)
        Me.lblKazeiHyojunShohizeigaku.TabIndex = 49
        Me.lblKazeiHyojunShohizeigaku.Text = "課税標準額に対する消費税額（申告書②欄の金額）"
        '
        'lblNo1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = Appearance15
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo1.Location = New System.Drawing.Point(511, -1)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(25, 41)
        Me.lblNo1.TabIndex = 46
        Me.lblNo1.Text = "①"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine6.Location = New System.Drawing.Point(535, -1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(202, 41)
        Me.JalnorexLine6.TabIndex = 47
        Me.JalnorexLine6.TabStop = false
        '
        'lblNo25
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblNo25.Appearance = Appearance14
        Me.lblNo25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNo25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNo25.Location = New System.Drawing.Point(535, 730)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(25, 30)
        Me.lblNo25.TabIndex = 114
        Me.lblNo25.Text = "25"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 195)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(536, 720)
        Me.JalnorexLine12.TabIndex = 69
        Me.JalnorexLine12.TabStop = false
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine45.Location = New System.Drawing.Point(414, 273)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine45.TabIndex = 608
        Me.JalnorexLine45.TabStop = false
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine38.Location = New System.Drawing.Point(238, 234)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine38.TabIndex = 601
        Me.JalnorexLine38.TabStop = false
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine2.Location = New System.Drawing.Point(24, 195)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(25, 274)
        Me.JalnorexLine2.TabIndex = 594
        Me.JalnorexLine2.TabStop = false
        '
        'lblKojoTaisyoSiireShohizeigaku
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKojoTaisyoSiireShohizeigaku.Appearance = Appearance16
        Me.lblKojoTaisyoSiireShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblKojoTaisyoSiireShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojoTaisyoSiireShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblKojoTaisyoSiireShohizeigaku.JustifyFull = true
        Me.lblKojoTaisyoSiireShohizeigaku.JustifyPaddingLeft = 15
        Me.lblKojoTaisyoSiireShohizeigaku.JustifyPaddingRight = 10
        Me.lblKojoTaisyoSiireShohizeigaku.Location = New System.Drawing.Point(0, 117)
        Me.lblKojoTaisyoSiireShohizeigaku.Name = "lblKojoTaisyoSiireShohizeigaku"
        Me.lblKojoTaisyoSiireShohizeigaku.Size = New System.Drawing.Size(512, 40)
        Me.lblKojoTaisyoSiireShohizeigaku.TabIndex = 53
        Me.lblKojoTaisyoSiireShohizeigaku.Text = "控除対象仕入税額計算の基礎となる消費税額（①＋②－③）"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217,Byte),Integer), CType(CType(217,Byte),Integer), CType(CType(182,Byte),Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance18
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 533
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        '
        ' JalnorexLine35
        ' 
        Me.JalnorexLine35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Left
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(15, 39)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(739, 472)
        Me.JalnorexLine35.TabIndex = 534
        Me.JalnorexLine35.TabStop = false
        '
        ' JalnorexLine36
        ' 
        Me.JalnorexLine36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(752, 40)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 471)
        Me.JalnorexLine36.TabIndex = 535
        Me.JalnorexLine36.TabStop = false
        '
        ' JalnorexLine37
        ' 
        Me.JalnorexLine37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon_Up
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(15, 511)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(739, 2)
        Me.JalnorexLine37.TabIndex = 536
        Me.JalnorexLine37.TabStop = false
        '
        'frmShzFuhyo5
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.JalnorexLine37)
        Me.Controls.Add(Me.JalnorexLine36)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.JalnorexPanel2)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.JalnorexLine35)
        Name = "frmShzFuhyo5"
        Me.Controls.SetChildIndex(Me.JalnorexLine35, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine36, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine37, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.JalnorexPanel2.ResumeLayout(false)
        Me.JalnorexPanel1.ResumeLayout(false)
        CType(Me.txtSentaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtUriagetaikaShohizeigaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKeisansikiSelect,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShiireritsu2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShiireritsu1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt5shuJigyoWariai,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt4shuJigyoWariai,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt3shuJigyoWariai,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2shuJigyoWariai,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt1shuJigyoWariai,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt1shuJigyo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2shuJigyo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt3shuJigyo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt4shuJigyo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt5shuJigyo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt1shuJigyo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2shuJigyo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt3shuJigyo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt2Shurui75Over1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt1Shurui75Over,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtlGensokukeisanTekiyo,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt5shuJigyo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt4shuJigyo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKasidaoreKaishuShohizeigaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJigyoKubnbetuGokeigaku1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJigyoKbnbetuGokeigaku2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKojoTaishoSiirezeigaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKojoTaisyoSiireShohizeigaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiHyojunShohizeigaku,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gpbKoteiGuide,System.ComponentModel.ISupportInitialize).EndInit
        Me.gpbKoteiGuide.ResumeLayout(false)
        Me.ResumeLayout(false)

    End Sub

End Class
