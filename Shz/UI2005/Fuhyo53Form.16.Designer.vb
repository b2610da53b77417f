Partial Class frmShzVR030Fuhyo53
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance399 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance402 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance411 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance403 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance406 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance448 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance449 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance346 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance347 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance348 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance349 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance350 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance396 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5_3Kingaku9No
        '
        Me.lblFhyo5_3Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku9No.Location = New System.Drawing.Point(158, 166)
        Me.lblFhyo5_3Kingaku9No.Name = "lblFhyo5_3Kingaku9No"
        Me.lblFhyo5_3Kingaku9No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku9No.TabIndex = 38
        Me.lblFhyo5_3Kingaku9No.Text = "⑨"
        '
        'lblFhyo5_3Kingaku8No
        '
        appearance394.TextHAlignAsString = "Center"
        appearance394.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku8No.Appearance = appearance394
        Me.lblFhyo5_3Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku8No.Location = New System.Drawing.Point(158, 125)
        Me.lblFhyo5_3Kingaku8No.Name = "lblFhyo5_3Kingaku8No"
        Me.lblFhyo5_3Kingaku8No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku8No.TabIndex = 30
        Me.lblFhyo5_3Kingaku8No.Text = "⑧"
        '
        'lblFhyo5_3Kingaku8x2
        '
        appearance395.TextHAlignAsString = "Center"
        appearance395.TextVAlignAsString = "Top"
        Me.lblFhyo5_3Kingaku8x2.Appearance = appearance395
        Me.lblFhyo5_3Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku8x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku8x2.JustifyPaddingLeft = 1S
        Me.lblFhyo5_3Kingaku8x2.JustifyPaddingRight = 1S
        Me.lblFhyo5_3Kingaku8x2.Location = New System.Drawing.Point(25, 145)
        Me.lblFhyo5_3Kingaku8x2.Name = "lblFhyo5_3Kingaku8x2"
        Me.lblFhyo5_3Kingaku8x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku8x2.TabIndex = 29
        Me.lblFhyo5_3Kingaku8x2.Text = "（小売業等）"
        '
        'lblFhyo5_3Kingaku8x1
        '
        appearance399.TextHAlignAsString = "Center"
        appearance399.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_3Kingaku8x1.Appearance = appearance399
        Me.lblFhyo5_3Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku8x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku8x1.JustifyPaddingLeft = 1S
        Me.lblFhyo5_3Kingaku8x1.JustifyPaddingRight = 1S
        Me.lblFhyo5_3Kingaku8x1.Location = New System.Drawing.Point(25, 125)
        Me.lblFhyo5_3Kingaku8x1.Name = "lblFhyo5_3Kingaku8x1"
        Me.lblFhyo5_3Kingaku8x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku8x1.TabIndex = 28
        Me.lblFhyo5_3Kingaku8x1.Text = "第二種事業"
        '
        'lblFhyo5_3Kingaku7No
        '
        appearance402.TextHAlignAsString = "Center"
        appearance402.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku7No.Appearance = appearance402
        Me.lblFhyo5_3Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku7No.Location = New System.Drawing.Point(158, 84)
        Me.lblFhyo5_3Kingaku7No.Name = "lblFhyo5_3Kingaku7No"
        Me.lblFhyo5_3Kingaku7No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku7No.TabIndex = 3
        Me.lblFhyo5_3Kingaku7No.Text = "⑦"
        '
        'lblFhyo5_3Kingaku7x1
        '
        appearance403.TextHAlignAsString = "Center"
        appearance403.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku7x1.Appearance = appearance403
        Me.lblFhyo5_3Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku7x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku7x1.JustifyPaddingLeft = 1S
        Me.lblFhyo5_3Kingaku7x1.JustifyPaddingRight = 1S
        Me.lblFhyo5_3Kingaku7x1.Location = New System.Drawing.Point(25, 85)
        Me.lblFhyo5_3Kingaku7x1.Name = "lblFhyo5_3Kingaku7x1"
        Me.lblFhyo5_3Kingaku7x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku7x1.TabIndex = 20
        Me.lblFhyo5_3Kingaku7x1.Text = "第一種事業"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine14.Location = New System.Drawing.Point(24, 165)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine14.TabIndex = 68
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine15.Location = New System.Drawing.Point(24, 124)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine15.TabIndex = 67
        Me.JalnorexLine15.TabStop = False
        '
        'lblFhyo5_3Kingaku6
        '
        appearance406.TextHAlignAsString = "Center"
        appearance406.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku6.Appearance = appearance406
        Me.lblFhyo5_3Kingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku6.JustifyFull = True
        Me.lblFhyo5_3Kingaku6.JustifyPaddingLeft = 1S
        Me.lblFhyo5_3Kingaku6.JustifyPaddingRight = 1S
        Me.lblFhyo5_3Kingaku6.Location = New System.Drawing.Point(2, 43)
        Me.lblFhyo5_3Kingaku6.Name = "lblFhyo5_3Kingaku6"
        Me.lblFhyo5_3Kingaku6.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo5_3Kingaku6.TabIndex = 12
        Me.lblFhyo5_3Kingaku6.Text = "事業区分別の合計額"
        '
        'lblFhyo5_3Kingaku6No
        '
        Appearance448.TextHAlignAsString = "Center"
        Appearance448.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku6No.Appearance = Appearance448
        Me.lblFhyo5_3Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku6No.Location = New System.Drawing.Point(158, 43)
        Me.lblFhyo5_3Kingaku6No.Name = "lblFhyo5_3Kingaku6No"
        Me.lblFhyo5_3Kingaku6No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku6No.TabIndex = 13
        Me.lblFhyo5_3Kingaku6No.Text = "⑥"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine17.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 287)
        Me.JalnorexLine17.TabIndex = 65
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine27.Location = New System.Drawing.Point(24, 83)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine27.TabIndex = 63
        Me.JalnorexLine27.TabStop = False
        '
        'lblSub3x1ZeiritsuC2
        '
        appearance411.TextHAlignAsString = "Center"
        appearance411.TextVAlignAsString = "Middle"
        Me.lblSub3x1ZeiritsuC2.Appearance = appearance411
        Me.lblSub3x1ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1ZeiritsuC2.Location = New System.Drawing.Point(607, 22)
        Me.lblSub3x1ZeiritsuC2.Name = "lblSub3x1ZeiritsuC2"
        Me.lblSub3x1ZeiritsuC2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x1ZeiritsuC2.TabIndex = 11
        Me.lblSub3x1ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub3x1ZeiritsuC1
        '
        appearance349.TextHAlignAsString = "Center"
        appearance349.TextVAlignAsString = "Bottom"
        Me.lblSub3x1ZeiritsuC1.Appearance = appearance349
        Me.lblSub3x1ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1ZeiritsuC1.Location = New System.Drawing.Point(607, 2)
        Me.lblSub3x1ZeiritsuC1.Name = "lblSub3x1ZeiritsuC1"
        Me.lblSub3x1ZeiritsuC1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x1ZeiritsuC1.TabIndex = 4
        Me.lblSub3x1ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub3x1ZeiritsuB2
        '
        appearance350.TextHAlignAsString = "Center"
        appearance350.TextVAlignAsString = "Middle"
        Me.lblSub3x1ZeiritsuB2.Appearance = appearance350
        Me.lblSub3x1ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1ZeiritsuB2.Location = New System.Drawing.Point(394, 22)
        Me.lblSub3x1ZeiritsuB2.Name = "lblSub3x1ZeiritsuB2"
        Me.lblSub3x1ZeiritsuB2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x1ZeiritsuB2.TabIndex = 10
        Me.lblSub3x1ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub3x1ZeiritsuB1
        '
        appearance449.TextHAlignAsString = "Center"
        appearance449.TextVAlignAsString = "Bottom"
        Me.lblSub3x1ZeiritsuB1.Appearance = appearance449
        Me.lblSub3x1ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1ZeiritsuB1.Location = New System.Drawing.Point(394, 2)
        Me.lblSub3x1ZeiritsuB1.Name = "lblSub3x1ZeiritsuB1"
        Me.lblSub3x1ZeiritsuB1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x1ZeiritsuB1.TabIndex = 3
        Me.lblSub3x1ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub3x1ZeiritsuA2
        '
        appearance346.TextHAlignAsString = "Center"
        appearance346.TextVAlignAsString = "Middle"
        Me.lblSub3x1ZeiritsuA2.Appearance = appearance346
        Me.lblSub3x1ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1ZeiritsuA2.Location = New System.Drawing.Point(180, 22)
        Me.lblSub3x1ZeiritsuA2.Name = "lblSub3x1ZeiritsuA2"
        Me.lblSub3x1ZeiritsuA2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x1ZeiritsuA2.TabIndex = 9
        Me.lblSub3x1ZeiritsuA2.Text = "Ａ"
        '
        'lblSub3x1ZeiritsuA1
        '
        appearance347.TextHAlignAsString = "Center"
        appearance347.TextVAlignAsString = "Bottom"
        Me.lblSub3x1ZeiritsuA1.Appearance = appearance347
        Me.lblSub3x1ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1ZeiritsuA1.Location = New System.Drawing.Point(180, 2)
        Me.lblSub3x1ZeiritsuA1.Name = "lblSub3x1ZeiritsuA1"
        Me.lblSub3x1ZeiritsuA1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x1ZeiritsuA1.TabIndex = 2
        Me.lblSub3x1ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine28.Location = New System.Drawing.Point(606, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine28.TabIndex = 55
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine29.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine29.TabIndex = 54
        Me.JalnorexLine29.TabStop = False
        '
        'lblSub3x1Komoku
        '
        appearance348.TextHAlignAsString = "Center"
        appearance348.TextVAlignAsString = "Middle"
        Me.lblSub3x1Komoku.Appearance = appearance348
        Me.lblSub3x1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1Komoku.JustifyFull = True
        Me.lblSub3x1Komoku.JustifyPaddingLeft = 20S
        Me.lblSub3x1Komoku.JustifyPaddingRight = 20S
        Me.lblSub3x1Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblSub3x1Komoku.Name = "lblSub3x1Komoku"
        Me.lblSub3x1Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblSub3x1Komoku.TabIndex = 0
        Me.lblSub3x1Komoku.Text = "項目"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine31.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine31.TabIndex = 51
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine32.TabIndex = 52
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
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
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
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
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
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
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 331)
        Me.JalnorexLine36.TabIndex = 0
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo5_3Kingaku7x2
        '
        appearance396.TextHAlignAsString = "Center"
        appearance396.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku7x2.Appearance = appearance396
        Me.lblFhyo5_3Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku7x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku7x2.JustifyPaddingLeft = 1S
        Me.lblFhyo5_3Kingaku7x2.JustifyPaddingRight = 1S
        Me.lblFhyo5_3Kingaku7x2.Location = New System.Drawing.Point(25, 104)
        Me.lblFhyo5_3Kingaku7x2.Name = "lblFhyo5_3Kingaku7x2"
        Me.lblFhyo5_3Kingaku7x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku7x2.TabIndex = 21
        Me.lblFhyo5_3Kingaku7x2.Text = "（卸売業）"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine38.Location = New System.Drawing.Point(24, 84)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 245)
        Me.JalnorexLine38.TabIndex = 65
        Me.JalnorexLine38.TabStop = False
        '
        'lblSub3x1ZeiritsuC4
        '
        Me.lblSub3x1ZeiritsuC4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuC4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSub3x1ZeiritsuC4.Location = New System.Drawing.Point(767, 64)
        Me.lblSub3x1ZeiritsuC4.Name = "lblSub3x1ZeiritsuC4"
        Me.lblSub3x1ZeiritsuC4.Size = New System.Drawing.Size(36, 20)
        Me.lblSub3x1ZeiritsuC4.TabIndex = 19
        Me.lblSub3x1ZeiritsuC4.Text = "割合"
        '
        'lblSub3x1Title
        '
        Me.lblSub3x1Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x1Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1Title.Location = New System.Drawing.Point(8, 563)
        Me.lblSub3x1Title.Name = "lblSub3x1Title"
        Me.lblSub3x1Title.Size = New System.Drawing.Size(360, 16)
        Me.lblSub3x1Title.TabIndex = 5
        Me.lblSub3x1Title.Text = "(1) 事業区分別の課税売上高（税抜き）の明細"
        '
        'lblSub3Title
        '
        Me.lblSub3Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3Title.Location = New System.Drawing.Point(2, 545)
        Me.lblSub3Title.Name = "lblSub3Title"
        Me.lblSub3Title.Size = New System.Drawing.Size(470, 16)
        Me.lblSub3Title.TabIndex = 4
        Me.lblSub3Title.Text = "Ⅲ ２種類以上の事業を営む事業者の場合の控除対象仕入税額"
        '
        'pnlSub2
        '
        Me.pnlSub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub2.Controls.Add(Me.lblSub2Yen1)
        Me.pnlSub2.Controls.Add(Me.lblSub2Yen2)
        Me.pnlSub2.Controls.Add(Me.lblSub2Yen3)
        Me.pnlSub2.Controls.Add(Me.txtFhyo5_3MinashiShiireritsu)
        Me.pnlSub2.Controls.Add(Me.lblFhyo5_3Kingaku5)
        Me.pnlSub2.Controls.Add(Me.txtFhyo5_3Kingaku5B)
        Me.pnlSub2.Controls.Add(Me.txtFhyo5_3Kingaku5A)
        Me.pnlSub2.Controls.Add(Me.txtFhyo5_3Kingaku5C)
        Me.pnlSub2.Controls.Add(Me.lblFhyo5_3Kingaku5No)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine16)
        Me.pnlSub2.Controls.Add(Me.lblSub2ZeiritsuC2)
        Me.pnlSub2.Controls.Add(Me.lblSub2ZeiritsuC1)
        Me.pnlSub2.Controls.Add(Me.lblSub2ZeiritsuB2)
        Me.pnlSub2.Controls.Add(Me.lblSub2ZeiritsuB1)
        Me.pnlSub2.Controls.Add(Me.lblSub2ZeiritsuA2)
        Me.pnlSub2.Controls.Add(Me.lblSub2ZeiritsuA1)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine19)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine20)
        Me.pnlSub2.Controls.Add(Me.lblSub2Komoku)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine21)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine22)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine23)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine24)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine25)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine26)
        Me.pnlSub2.Location = New System.Drawing.Point(0, 439)
        Me.pnlSub2.Name = "pnlSub2"
        Me.pnlSub2.Size = New System.Drawing.Size(823, 84)
        Me.pnlSub2.TabIndex = 3
        '
        'lblSub2Yen1
        '
        Me.lblSub2Yen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2Yen1.Location = New System.Drawing.Point(377, 45)
        Me.lblSub2Yen1.Name = "lblSub2Yen1"
        Me.lblSub2Yen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub2Yen1.TabIndex = 1780
        Me.lblSub2Yen1.Text = "円"
        '
        'lblSub2Yen2
        '
        Me.lblSub2Yen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2Yen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2Yen2.Location = New System.Drawing.Point(591, 45)
        Me.lblSub2Yen2.Name = "lblSub2Yen2"
        Me.lblSub2Yen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub2Yen2.TabIndex = 1779
        Me.lblSub2Yen2.Text = "円"
        '
        'lblSub2Yen3
        '
        Me.lblSub2Yen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2Yen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2Yen3.Location = New System.Drawing.Point(806, 45)
        Me.lblSub2Yen3.Name = "lblSub2Yen3"
        Me.lblSub2Yen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub2Yen3.TabIndex = 1778
        Me.lblSub2Yen3.Text = "円"
        '
        'txtFhyo5_3MinashiShiireritsu
        '
        Me.txtFhyo5_3MinashiShiireritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3MinashiShiireritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3MinashiShiireritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3MinashiShiireritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3MinashiShiireritsu.Location = New System.Drawing.Point(115, 54)
        Me.txtFhyo5_3MinashiShiireritsu.MaxLength = 4
        Me.txtFhyo5_3MinashiShiireritsu.Name = "txtFhyo5_3MinashiShiireritsu"
        Me.txtFhyo5_3MinashiShiireritsu.ReadOnly = True
        Me.txtFhyo5_3MinashiShiireritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo5_3MinashiShiireritsu.Size = New System.Drawing.Size(36, 20)
        Me.txtFhyo5_3MinashiShiireritsu.TabIndex = 24
        Me.txtFhyo5_3MinashiShiireritsu.TabStop = False
        Me.txtFhyo5_3MinashiShiireritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblFhyo5_3Kingaku5
        '
        Me.lblFhyo5_3Kingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku5.Location = New System.Drawing.Point(2, 58)
        Me.lblFhyo5_3Kingaku5.Name = "lblFhyo5_3Kingaku5"
        Me.lblFhyo5_3Kingaku5.Size = New System.Drawing.Size(110, 16)
        Me.lblFhyo5_3Kingaku5.TabIndex = 10
        Me.lblFhyo5_3Kingaku5.Text = "④Ｘみなし仕入率"
        '
        'txtFhyo5_3Kingaku5B
        '
        Me.txtFhyo5_3Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku5B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku5B.Location = New System.Drawing.Point(421, 51)
        Me.txtFhyo5_3Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku5B.Name = "txtFhyo5_3Kingaku5B"
        Me.txtFhyo5_3Kingaku5B.ReadOnly = True
        Me.txtFhyo5_3Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo5_3Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku5B.TabIndex = 27
        Me.txtFhyo5_3Kingaku5B.TabStop = False
        Me.txtFhyo5_3Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku5B.Value = Nothing
        '
        'txtFhyo5_3Kingaku5A
        '
        Me.txtFhyo5_3Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku5A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku5A.Location = New System.Drawing.Point(209, 51)
        Me.txtFhyo5_3Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku5A.Name = "txtFhyo5_3Kingaku5A"
        Me.txtFhyo5_3Kingaku5A.ReadOnly = True
        Me.txtFhyo5_3Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo5_3Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku5A.TabIndex = 26
        Me.txtFhyo5_3Kingaku5A.TabStop = False
        Me.txtFhyo5_3Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku5A.Value = Nothing
        '
        'txtFhyo5_3Kingaku5C
        '
        Me.txtFhyo5_3Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku5C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku5C.Location = New System.Drawing.Point(637, 51)
        Me.txtFhyo5_3Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku5C.Name = "txtFhyo5_3Kingaku5C"
        Me.txtFhyo5_3Kingaku5C.ReadOnly = True
        Me.txtFhyo5_3Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
    End Sub

End Class
