Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    Friend WithEvents lblKomokuBango9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku8x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku8x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku7x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo5_2Kingaku6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango6 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput3Sub1KbnD2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub1KbnD1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub1KbnC2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub1KbnC1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub1KbnB2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub1KbnB1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub1KbnA2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput3Sub1KbnA1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput3Sub1Komoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo5_2Kingaku7x2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput3Sub1KbnD4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub1SubTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Title As Framework.UI.JalnorexLabel
    Friend WithEvents pnlInput2 As Framework.UI.JalnorexPanel
    Friend WithEvents lblInput2KbnAUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnBUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnCUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnDUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_2Shiireritsu As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblFhyo5_2Kingaku5x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_2Kingaku5C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku5B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku5A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku5D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKomokuBango5 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput2KbnD2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnD1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnC2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnC1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnB2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnB1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2KbnA2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput2KbnA1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput2Komoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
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
        '
        'lblKomokuBango9
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKomokuBango9.Appearance = Appearance1
        Me.lblKomokuBango9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango9.Location = New System.Drawing.Point(158, 166)
        Me.lblKomokuBango9.Name = "lblKomokuBango9"
        Me.lblKomokuBango9.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango9.TabIndex = 38
        Me.lblKomokuBango9.Text = "⑨"
        '
        'lblKomokuBango8
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKomokuBango8.Appearance = Appearance2
        Me.lblKomokuBango8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango8.Location = New System.Drawing.Point(158, 125)
        Me.lblKomokuBango8.Name = "lblKomokuBango8"
        Me.lblKomokuBango8.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango8.TabIndex = 30
        Me.lblKomokuBango8.Text = "⑧"
        '
        'lblFhyo5_2Kingaku8x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblFhyo5_2Kingaku8x2.Appearance = Appearance3
        Me.lblFhyo5_2Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku8x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku8x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku8x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku8x2.Location = New System.Drawing.Point(25, 145)
        Me.lblFhyo5_2Kingaku8x2.Name = "lblFhyo5_2Kingaku8x2"
        Me.lblFhyo5_2Kingaku8x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku8x2.TabIndex = 29
        Me.lblFhyo5_2Kingaku8x2.Text = "（小売業）"
        '
        'lblFhyo5_2Kingaku8x1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_2Kingaku8x1.Appearance = Appearance4
        Me.lblFhyo5_2Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku8x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku8x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku8x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku8x1.Location = New System.Drawing.Point(25, 125)
        Me.lblFhyo5_2Kingaku8x1.Name = "lblFhyo5_2Kingaku8x1"
        Me.lblFhyo5_2Kingaku8x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku8x1.TabIndex = 28
        Me.lblFhyo5_2Kingaku8x1.Text = "第二種事業"
        '
        'lblKomokuBango7
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKomokuBango7.Appearance = Appearance5
        Me.lblKomokuBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango7.Location = New System.Drawing.Point(158, 84)
        Me.lblKomokuBango7.Name = "lblKomokuBango7"
        Me.lblKomokuBango7.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango7.TabIndex = 3
        Me.lblKomokuBango7.Text = "⑦"
        '
        'lblFhyo5_2Kingaku7x1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku7x1.Appearance = Appearance6
        Me.lblFhyo5_2Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku7x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku7x1.Location = New System.Drawing.Point(25, 85)
        Me.lblFhyo5_2Kingaku7x1.Name = "lblFhyo5_2Kingaku7x1"
        Me.lblFhyo5_2Kingaku7x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku7x1.TabIndex = 20
        Me.lblFhyo5_2Kingaku7x1.Text = "第一種事業"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(24, 165)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine14.TabIndex = 68
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(24, 124)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine15.TabIndex = 67
        Me.JalnorexLine15.TabStop = False
        '
        'lblFhyo5_2Kingaku6
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku6.Appearance = Appearance7
        Me.lblFhyo5_2Kingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku6.JustifyFull = True
        Me.lblFhyo5_2Kingaku6.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku6.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku6.Location = New System.Drawing.Point(2, 43)
        Me.lblFhyo5_2Kingaku6.Name = "lblFhyo5_2Kingaku6"
        Me.lblFhyo5_2Kingaku6.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo5_2Kingaku6.TabIndex = 12
        Me.lblFhyo5_2Kingaku6.Text = "事業区分別の合計額"
        '
        'lblKomokuBango6
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKomokuBango6.Appearance = Appearance8
        Me.lblKomokuBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango6.Location = New System.Drawing.Point(158, 43)
        Me.lblKomokuBango6.Name = "lblKomokuBango6"
        Me.lblKomokuBango6.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango6.TabIndex = 13
        Me.lblKomokuBango6.Text = "⑥"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 287)
        Me.JalnorexLine17.TabIndex = 65
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(24, 83)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine27.TabIndex = 63
        Me.JalnorexLine27.TabStop = False
        '
        'lblInput3Sub1KbnD2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnD2.Appearance = Appearance9
        Me.lblInput3Sub1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnD2.Location = New System.Drawing.Point(620, 22)
        Me.lblInput3Sub1KbnD2.Name = "lblInput3Sub1KbnD2"
        Me.lblInput3Sub1KbnD2.Size = New System.Drawing.Size(200, 20)
        Me.lblInput3Sub1KbnD2.TabIndex = 11
        Me.lblInput3Sub1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub1KbnD1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnD1.Appearance = Appearance10
        Me.lblInput3Sub1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnD1.Location = New System.Drawing.Point(620, 2)
        Me.lblInput3Sub1KbnD1.Name = "lblInput3Sub1KbnD1"
        Me.lblInput3Sub1KbnD1.Size = New System.Drawing.Size(200, 20)
        Me.lblInput3Sub1KbnD1.TabIndex = 4
        Me.lblInput3Sub1KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub1KbnC2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnC2.Appearance = Appearance11
        Me.lblInput3Sub1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnC2.Location = New System.Drawing.Point(473, 22)
        Me.lblInput3Sub1KbnC2.Name = "lblInput3Sub1KbnC2"
        Me.lblInput3Sub1KbnC2.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnC2.TabIndex = 10
        Me.lblInput3Sub1KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub1KbnC1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnC1.Appearance = Appearance12
        Me.lblInput3Sub1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnC1.Location = New System.Drawing.Point(473, 2)
        Me.lblInput3Sub1KbnC1.Name = "lblInput3Sub1KbnC1"
        Me.lblInput3Sub1KbnC1.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnC1.TabIndex = 3
        Me.lblInput3Sub1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub1KbnB2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnB2.Appearance = Appearance13
        Me.lblInput3Sub1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnB2.Location = New System.Drawing.Point(326, 22)
        Me.lblInput3Sub1KbnB2.Name = "lblInput3Sub1KbnB2"
        Me.lblInput3Sub1KbnB2.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnB2.TabIndex = 9
        Me.lblInput3Sub1KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub1KbnB1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnB1.Appearance = Appearance14
        Me.lblInput3Sub1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnB1.Location = New System.Drawing.Point(326, 2)
        Me.lblInput3Sub1KbnB1.Name = "lblInput3Sub1KbnB1"
        Me.lblInput3Sub1KbnB1.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnB1.TabIndex = 2
        Me.lblInput3Sub1KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub1KbnA2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnA2.Appearance = Appearance15
        Me.lblInput3Sub1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput3Sub1KbnA2.Name = "lblInput3Sub1KbnA2"
        Me.lblInput3Sub1KbnA2.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnA2.TabIndex = 8
        Me.lblInput3Sub1KbnA2.Text = "Ａ"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(619, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine28.TabIndex = 55
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(472, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine29.TabIndex = 54
        Me.JalnorexLine29.TabStop = False
        '
        'lblInput3Sub1KbnA1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnA1.Appearance = Appearance16
        Me.lblInput3Sub1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput3Sub1KbnA1.Name = "lblInput3Sub1KbnA1"
        Me.lblInput3Sub1KbnA1.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnA1.TabIndex = 1
        Me.lblInput3Sub1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(325, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine30.TabIndex = 53
        Me.JalnorexLine30.TabStop = False
        '
        'lblInput3Sub1Komoku
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1Komoku.Appearance = Appearance17
        Me.lblInput3Sub1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1Komoku.JustifyFull = True
        Me.lblInput3Sub1Komoku.JustifyPaddingLeft = 20
        Me.lblInput3Sub1Komoku.JustifyPaddingRight = 20
        Me.lblInput3Sub1Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub1Komoku.Name = "lblInput3Sub1Komoku"
        Me.lblInput3Sub1Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput3Sub1Komoku.TabIndex = 0
        Me.lblInput3Sub1Komoku.Text = "項目"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine31.TabIndex = 51
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine32.TabIndex = 52
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 327)
        Me.JalnorexLine33.TabIndex = 7
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine34.TabIndex = 59
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine35.TabIndex = 1
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 331)
        Me.JalnorexLine36.TabIndex = 0
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo5_2Kingaku7x2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku7x2.Appearance = Appearance18
        Me.lblFhyo5_2Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku7x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku7x2.Location = New System.Drawing.Point(25, 104)
        Me.lblFhyo5_2Kingaku7x2.Name = "lblFhyo5_2Kingaku7x2"
        Me.lblFhyo5_2Kingaku7x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku7x2.TabIndex = 21
        Me.lblFhyo5_2Kingaku7x2.Text = "（卸売業）"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(24, 84)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 245)
        Me.JalnorexLine38.TabIndex = 65
        Me.JalnorexLine38.TabStop = False
        '
        'lblInput3Sub1KbnD4
        '
        Me.lblInput3Sub1KbnD4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnD4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblInput3Sub1KbnD4.Location = New System.Drawing.Point(767, 64)
        Me.lblInput3Sub1KbnD4.Name = "lblInput3Sub1KbnD4"
        Me.lblInput3Sub1KbnD4.Size = New System.Drawing.Size(36, 20)
        Me.lblInput3Sub1KbnD4.TabIndex = 19
        Me.lblInput3Sub1KbnD4.Text = "割合"
        '
        'lblInput3Sub1SubTitle
        '
        Me.lblInput3Sub1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1SubTitle.Location = New System.Drawing.Point(8, 504)
        Me.lblInput3Sub1SubTitle.Name = "lblInput3Sub1SubTitle"
        Me.lblInput3Sub1SubTitle.Size = New System.Drawing.Size(360, 16)
        Me.lblInput3Sub1SubTitle.TabIndex = 5
        Me.lblInput3Sub1SubTitle.Text = "(1) 事業区分別の課税売上高（税抜き）の明細"
        '
        'lblInput3Title
        '
        Me.lblInput3Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Title.Location = New System.Drawing.Point(2, 486)
        Me.lblInput3Title.Name = "lblInput3Title"
        Me.lblInput3Title.Size = New System.Drawing.Size(470, 16)
        Me.lblInput3Title.TabIndex = 4
        Me.lblInput3Title.Text = "Ⅲ ２種類以上の事業を営む事業者の場合の控除対象仕入税額"
        '
        'pnlInput2
        '
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnAUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnBUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnCUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnDUnit1)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Shiireritsu)
        Me.pnlInput2.Controls.Add(Me.lblFhyo5_2Kingaku5x1)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5C)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5B)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5A)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5D)
        Me.pnlInput2.Controls.Add(Me.lblKomokuBango5)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnD2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnD1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnC2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnC1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnB2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnB1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnA2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnA1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput2.Controls.Add(Me.lblInput2Komoku)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 380)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(823, 84)
        Me.pnlInput2.TabIndex = 3
        '
        'lblInput2KbnAUnit1
        '
        Me.lblInput2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnAUnit1.Location = New System.Drawing.Point(324, 45)
        Me.lblInput2KbnAUnit1.Name = "lblInput2KbnAUnit1"
        Me.lblInput2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnAUnit1.TabIndex = 1780
        Me.lblInput2KbnAUnit1.Text = "円"
        '
        'lblInput2KbnBUnit1
        '
        Me.lblInput2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnBUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput2KbnBUnit1.Name = "lblInput2KbnBUnit1"
        Me.lblInput2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnBUnit1.TabIndex = 1779
        Me.lblInput2KbnBUnit1.Text = "円"
        '
        'lblInput2KbnCUnit1
        '
        Me.lblInput2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnCUnit1.Location = New System.Drawing.Point(647, 45)
        Me.lblInput2KbnCUnit1.Name = "lblInput2KbnCUnit1"
        Me.lblInput2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnCUnit1.TabIndex = 1778
        Me.lblInput2KbnCUnit1.Text = "円"
        '
        'lblInput2KbnDUnit1
        '
        Me.lblInput2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnDUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput2KbnDUnit1.Name = "lblInput2KbnDUnit1"
        Me.lblInput2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnDUnit1.TabIndex = 1777
        Me.lblInput2KbnDUnit1.Text = "円"
        '
        'txtFhyo5_2Shiireritsu
        '
        Me.txtFhyo5_2Shiireritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Shiireritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Shiireritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Shiireritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Shiireritsu.Location = New System.Drawing.Point(115, 54)
        Me.txtFhyo5_2Shiireritsu.MaxLength = 4
        Me.txtFhyo5_2Shiireritsu.Name = "txtFhyo5_2Shiireritsu"
        Me.txtFhyo5_2Shiireritsu.ReadOnly = True
        Me.txtFhyo5_2Shiireritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Shiireritsu.Size = New System.Drawing.Size(36, 20)
        Me.txtFhyo5_2Shiireritsu.TabIndex = 20
        Me.txtFhyo5_2Shiireritsu.TabStop = False
        Me.txtFhyo5_2Shiireritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblFhyo5_2Kingaku5x1
        '
        Me.lblFhyo5_2Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku5x1.Location = New System.Drawing.Point(2, 58)
        Me.lblFhyo5_2Kingaku5x1.Name = "lblFhyo5_2Kingaku5x1"
        Me.lblFhyo5_2Kingaku5x1.Size = New System.Drawing.Size(110, 16)
        Me.lblFhyo5_2Kingaku5x1.TabIndex = 10
        Me.lblFhyo5_2Kingaku5x1.Text = "④Ｘみなし仕入率"
        '
        'txtFhyo5_2Kingaku5C
        '
        Me.txtFhyo5_2Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5C.Location = New System.Drawing.Point(503, 56)
        Me.txtFhyo5_2Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5C.Name = "txtFhyo5_2Kingaku5C"
        Me.txtFhyo5_2Kingaku5C.ReadOnly = True
        Me.txtFhyo5_2Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5C.TabIndex = 23
        Me.txtFhyo5_2Kingaku5C.TabStop = False
        Me.txtFhyo5_2Kingaku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5C.Value = Nothing
        '
        'txtFhyo5_2Kingaku5B
        '
        Me.txtFhyo5_2Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku5B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5B.Location = New System.Drawing.Point(342, 56)
    End Sub
End Class
