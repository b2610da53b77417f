Partial Public Class frmShzFuhyo2
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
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
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim HeaderAppearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine7.TabIndex = 57
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine5.Location = New System.Drawing.Point(560, 78)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine5.TabIndex = 56
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine4.Location = New System.Drawing.Point(560, 39)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine4.TabIndex = 55
        Me.JalnorexLine4.TabStop = False
        '
        'lblHikazeiUriagedaka
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHikazeiUriagedaka.Appearance = Appearance7
        Me.lblHikazeiUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHikazeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiUriagedaka.JustifyFull = True
        Me.lblHikazeiUriagedaka.JustifyPaddingLeft = 10
        Me.lblHikazeiUriagedaka.JustifyPaddingRight = 10
        Me.lblHikazeiUriagedaka.Location = New System.Drawing.Point(80, 195)
        Me.lblHikazeiUriagedaka.Name = "lblHikazeiUriagedaka"
        Me.lblHikazeiUriagedaka.Size = New System.Drawing.Size(450, 40)
        Me.lblHikazeiUriagedaka.TabIndex = 54
        Me.lblHikazeiUriagedaka.Text = "非課税売上額"
        '
        'lblKazeiJotoTaika2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKazeiJotoTaika2.Appearance = Appearance8
        Me.lblKazeiJotoTaika2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiJotoTaika2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiJotoTaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiJotoTaika2.JustifyFull = True
        Me.lblKazeiJotoTaika2.JustifyPaddingLeft = 10
        Me.lblKazeiJotoTaika2.JustifyPaddingRight = 10
        Me.lblKazeiJotoTaika2.Location = New System.Drawing.Point(80, 156)
        Me.lblKazeiJotoTaika2.Name = "lblKazeiJotoTaika2"
        Me.lblKazeiJotoTaika2.Size = New System.Drawing.Size(450, 40)
        Me.lblKazeiJotoTaika2.TabIndex = 53
        Me.lblKazeiJotoTaika2.Text = "課税資産の譲渡等の対価の額（④の金額）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine3.Location = New System.Drawing.Point(40, 156)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(490, 118)
        Me.JalnorexLine3.TabIndex = 52
        Me.JalnorexLine3.TabStop = False
        '
        'lblHikazeiYushutsukin
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHikazeiYushutsukin.Appearance = Appearance9
        Me.lblHikazeiYushutsukin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiYushutsukin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHikazeiYushutsukin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiYushutsukin.Location = New System.Drawing.Point(80, 78)
        Me.lblHikazeiYushutsukin.Name = "lblHikazeiYushutsukin"
        Me.lblHikazeiYushutsukin.Size = New System.Drawing.Size(450, 40)
        Me.lblHikazeiYushutsukin.TabIndex = 51
        Me.lblHikazeiYushutsukin.Text = "非課税資産の輸出等の金額、海外支店等へ移送した資産の価額"
        '
        'lblMenzeiUriagegaku
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblMenzeiUriagegaku.Appearance = Appearance10
        Me.lblMenzeiUriagegaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMenzeiUriagegaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMenzeiUriagegaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMenzeiUriagegaku.JustifyFull = True
        Me.lblMenzeiUriagegaku.JustifyPaddingLeft = 10
        Me.lblMenzeiUriagegaku.JustifyPaddingRight = 10
        Me.lblMenzeiUriagegaku.Location = New System.Drawing.Point(80, 39)
        Me.lblMenzeiUriagegaku.Name = "lblMenzeiUriagegaku"
        Me.lblMenzeiUriagegaku.Size = New System.Drawing.Size(450, 40)
        Me.lblMenzeiUriagegaku.TabIndex = 50
        Me.lblMenzeiUriagegaku.Text = "免税売上額"
        '
        'lblKazeiUriagegaku
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiUriagegaku.Appearance = Appearance11
        Me.lblKazeiUriagegaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagegaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriagegaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagegaku.Location = New System.Drawing.Point(80, -1)
        Me.lblKazeiUriagegaku.Name = "lblKazeiUriagegaku"
        Me.lblKazeiUriagegaku.Size = New System.Drawing.Size(450, 41)
        Me.lblKazeiUriagegaku.TabIndex = 49
        Me.lblKazeiUriagegaku.Text = " 課　　　　税　　　　売　　　　上　　　　額　（税抜き）"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine2.Location = New System.Drawing.Point(40, -1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(490, 158)
        Me.JalnorexLine2.TabIndex = 48
        Me.JalnorexLine2.TabStop = False
        '
        'lblNo1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = Appearance12
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(529, -1)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(32, 41)
        Me.lblNo1.TabIndex = 46
        Me.lblNo1.Text = "①"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine6.Location = New System.Drawing.Point(560, -1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(177, 41)
        Me.JalnorexLine6.TabIndex = 47
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, -1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(561, 314)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblKasidaoreKaishuShohizeigaku
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKasidaoreKaishuShohizeigaku.Appearance = Appearance13
        Me.lblKasidaoreKaishuShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasidaoreKaishuShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasidaoreKaishuShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasidaoreKaishuShohizeigaku.JustifyFull = True
        Me.lblKasidaoreKaishuShohizeigaku.JustifyPaddingLeft = 10
        Me.lblKasidaoreKaishuShohizeigaku.JustifyPaddingRight = 10
        Me.lblKasidaoreKaishuShohizeigaku.Location = New System.Drawing.Point(0, 858)
        Me.lblKasidaoreKaishuShohizeigaku.Name = "lblKasidaoreKaishuShohizeigaku"
        Me.lblKasidaoreKaishuShohizeigaku.Size = New System.Drawing.Size(530, 40)
        Me.lblKasidaoreKaishuShohizeigaku.TabIndex = 106
        Me.lblKasidaoreKaishuShohizeigaku.Text = "貸倒回収に係る消費税額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine34.Location = New System.Drawing.Point(40, 780)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine34.TabIndex = 570
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine35.Location = New System.Drawing.Point(40, 819)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine35.TabIndex = 572
        Me.JalnorexLine35.TabStop = False
        '
        'lblTyoseiKoteiSisan
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTyoseiKoteiSisan.Appearance = Appearance14
        Me.lblTyoseiKoteiSisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyoseiKoteiSisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyoseiKoteiSisan.JustifyFull = True
        Me.lblTyoseiKoteiSisan.JustifyPaddingLeft = 10
        Me.lblTyoseiKoteiSisan.JustifyPaddingRight = 10
        Me.lblTyoseiKoteiSisan.Location = New System.Drawing.Point(44, 744)
        Me.lblTyoseiKoteiSisan.Name = "lblTyoseiKoteiSisan"
        Me.lblTyoseiKoteiSisan.Size = New System.Drawing.Size(490, 18)
        Me.lblTyoseiKoteiSisan.TabIndex = 574
        Me.lblTyoseiKoteiSisan.Text = "調整対象固定資産を課税業務用（非課税業務用）"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine36.Location = New System.Drawing.Point(40, 741)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine36.TabIndex = 576
        Me.JalnorexLine36.TabStop = False
        '
        'lblNo21
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblNo21.Appearance = Appearance15
        Me.lblNo21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.Location = New System.Drawing.Point(529, 819)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(32, 40)
        Me.lblNo21.TabIndex = 114
        Me.lblNo21.Text = "21"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine38.Location = New System.Drawing.Point(40, 429)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine38.TabIndex = 593
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 312)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(530, 196)
        Me.JalnorexLine12.TabIndex = 69
        Me.JalnorexLine12.TabStop = False
        '
        'pnlKyu
        '
        Me.pnlKyu.Controls.Add(Me.lblKobetsuKojoKazeiSiirezeigaku2)
        Me.pnlKyu.Controls.Add(Me.lblKobetsuKojoKazeiSiirezeigaku1)
        Me.pnlKyu.Controls.Add(Me.lbl95under)
        Me.pnlKyu.Controls.Add(Me.lblKazeiUriageWariai3)
        Me.pnlKyu.Controls.Add(Me.lblKobetsuTaiou)
        Me.pnlKyu.Controls.Add(Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2)
        Me.pnlKyu.Controls.Add(Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1)
        Me.pnlKyu.Controls.Add(Me.JalnorexLine33)
        Me.pnlKyu.Controls.Add(Me.JalnorexLine19)
        Me.pnlKyu.Controls.Add(Me.JalnorexLine24)
        Me.pnlKyu.Controls.Add(Me.lblKazeiHikazeiKyotsu)
        Me.pnlKyu.Controls.Add(Me.lblKazeiUriageNomi)
        Me.pnlKyu.Controls.Add(Me.JalnorexLine32)
        Me.pnlKyu.Controls.Add(Me.lblKazeiUriageWariai95over)
        Me.pnlKyu.Location = New System.Drawing.Point(0, 507)
        Me.pnlKyu.Name = "pnlKyu"
        Me.pnlKyu.Size = New System.Drawing.Size(530, 196)
        Me.pnlKyu.TabIndex = 536
        '
        'lblKobetsuKojoKazeiSiirezeigaku2
        '
        Appearance16.TextHAlignAsString = "Right"
        Me.lblKobetsuKojoKazeiSiirezeigaku2.Appearance = Appearance16
        Me.lblKobetsuKojoKazeiSiirezeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKobetsuKojoKazeiSiirezeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuKojoKazeiSiirezeigaku2.Location = New System.Drawing.Point(344, 138)
        Me.lblKobetsuKojoKazeiSiirezeigaku2.Name = "lblKobetsuKojoKazeiSiirezeigaku2"
        Me.lblKobetsuKojoKazeiSiirezeigaku2.Size = New System.Drawing.Size(176, 15)
        Me.lblKobetsuKojoKazeiSiirezeigaku2.TabIndex = 606
        Me.lblKobetsuKojoKazeiSiirezeigaku2.Text = "〔⑭＋（⑮Ｘ④／⑦）〕"
        '
        'lblKobetsuKojoKazeiSiirezeigaku1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKobetsuKojoKazeiSiirezeigaku1.Appearance = Appearance17
        Me.lblKobetsuKojoKazeiSiirezeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKobetsuKojoKazeiSiirezeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuKojoKazeiSiirezeigaku1.JustifyFull = True
        Me.lblKobetsuKojoKazeiSiirezeigaku1.JustifyPaddingLeft = 7
        Me.lblKobetsuKojoKazeiSiirezeigaku1.JustifyPaddingRight = 7
        Me.lblKobetsuKojoKazeiSiirezeigaku1.Location = New System.Drawing.Point(81, 123)
        Me.lblKobetsuKojoKazeiSiirezeigaku1.Name = "lblKobetsuKojoKazeiSiirezeigaku1"
        Me.lblKobetsuKojoKazeiSiirezeigaku1.Size = New System.Drawing.Size(446, 16)
        Me.lblKobetsuKojoKazeiSiirezeigaku1.TabIndex = 614
        Me.lblKobetsuKojoKazeiSiirezeigaku1.Text = "個別対応方式により控除する課税仕入れ等の税額"
        '
        'lbl95under
        '
        Me.lbl95under.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl95under.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl95under.Location = New System.Drawing.Point(19, 81)
        Me.lbl95under.Name = "lbl95under"
        Me.lbl95under.Size = New System.Drawing.Size(21, 110)
        Me.lbl95under.TabIndex = 613
        Me.lbl95under.Text = "95％未満の場合"
        '
        'lblKazeiUriageWariai3
        '
        Me.lblKazeiUriageWariai3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageWariai3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageWariai3.Location = New System.Drawing.Point(2, 48)
        Me.lblKazeiUriageWariai3.Name = "lblKazeiUriageWariai3"
        Me.lblKazeiUriageWariai3.Size = New System.Drawing.Size(19, 108)
        Me.lblKazeiUriageWariai3.TabIndex = 612
        Me.lblKazeiUriageWariai3.Text = "課税売上割合が"
        '
        'lblKobetsuTaiou
        '
        Me.lblKobetsuTaiou.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKobetsuTaiou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuTaiou.Location = New System.Drawing.Point(51, 53)
        Me.lblKobetsuTaiou.Name = "lblKobetsuTaiou"
        Me.lblKobetsuTaiou.Size = New System.Drawing.Size(19, 91)
        Me.lblKobetsuTaiou.TabIndex = 611
        Me.lblKobetsuTaiou.Text = "個別対応方式"
        '
        'lblIkkatsuhaibunKojoKazeiSiirezeigaku2
        '
        Appearance18.TextHAlignAsString = "Right"
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.Appearance = Appearance18
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.Location = New System.Drawing.Point(360, 178)
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.Name = "lblIkkatsuhaibunKojoKazeiSiirezeigaku2"
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.Size = New System.Drawing.Size(160, 15)
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.TabIndex = 610
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2.Text = "（⑫Ｘ④／⑦）"
        '
        'lblIkkatsuhaibunKojoKazeiSiirezeigaku1
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.Appearance = Appearance19
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.JustifyFull = True
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.JustifyPaddingLeft = 10
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.JustifyPaddingRight = 8
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.Location = New System.Drawing.Point(45, 162)
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.Name = "lblIkkatsuhaibunKojoKazeiSiirezeigaku1"
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.Size = New System.Drawing.Size(484, 16)
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.TabIndex = 609
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1.Text = "一括比例配分方式により控除する課税仕入れ等の税額"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine33.Location = New System.Drawing.Point(40, 156)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine33.TabIndex = 608
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 39)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(41, 157)
        Me.JalnorexLine19.TabIndex = 605
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine24.Location = New System.Drawing.Point(40, 39)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine24.TabIndex = 604
        Me.JalnorexLine24.TabStop = False
        '
        'lblKazeiHikazeiKyotsu
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKazeiHikazeiKyotsu.Appearance = Appearance20
        Me.lblKazeiHikazeiKyotsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHikazeiKyotsu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiHikazeiKyotsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHikazeiKyotsu.JustifyFull = True
        Me.lblKazeiHikazeiKyotsu.JustifyPaddingLeft = 10
        Me.lblKazeiHikazeiKyotsu.JustifyPaddingRight = 10
        Me.lblKazeiHikazeiKyotsu.Location = New System.Drawing.Point(80, 78)
        Me.lblKazeiHikazeiKyotsu.Name = "lblKazeiHikazeiKyotsu"
        Me.lblKazeiHikazeiKyotsu.Size = New System.Drawing.Size(450, 40)
        Me.lblKazeiHikazeiKyotsu.TabIndex = 603
        Me.lblKazeiHikazeiKyotsu.Text = "⑫のうち、課税売上げと非課税売上げに共通して要するもの"
        '
        'lblKazeiUriageNomi
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageNomi.Appearance = Appearance21
        Me.lblKazeiUriageNomi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageNomi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageNomi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageNomi.JustifyFull = True
        Me.lblKazeiUriageNomi.JustifyPaddingLeft = 10
        Me.lblKazeiUriageNomi.JustifyPaddingRight = 10
        Me.lblKazeiUriageNomi.Location = New System.Drawing.Point(80, 39)
        Me.lblKazeiUriageNomi.Name = "lblKazeiUriageNomi"
        Me.lblKazeiUriageNomi.Size = New System.Drawing.Size(450, 40)
        Me.lblKazeiUriageNomi.TabIndex = 602
        Me.lblKazeiUriageNomi.Text = "⑫のうち、課税売上げにのみ要するもの"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine32.Location = New System.Drawing.Point(80, 117)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(450, 40)
        Me.JalnorexLine32.TabIndex = 607
        Me.JalnorexLine32.TabStop = False
        '
        'lblKazeiUriageWariai95over
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageWariai95over.Appearance = Appearance22
        Me.lblKazeiUriageWariai95over.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageWariai95over.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageWariai95over.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageWariai95over.JustifyFull = True
        Me.lblKazeiUriageWariai95over.JustifyPaddingLeft = 10
        Me.lblKazeiUriageWariai95over.JustifyPaddingRight = 10
        Me.lblKazeiUriageWariai95over.Location = New System.Drawing.Point(0, 0)
        Me.lblKazeiUriageWariai95over.Name = "lblKazeiUriageWariai95over"
        Me.lblKazeiUriageWariai95over.Size = New System.Drawing.Size(530, 40)
        Me.lblKazeiUriageWariai95over.TabIndex = 601
        Me.lblKazeiUriageWariai95over.Text = "課税売上割合が９５％以上の場合（⑫の金額）"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine42)
        Me.JalnorexPanel2.Controls.Add(Me.lblKingaku)
        Me.JalnorexPanel2.Controls.Add(Me.lblKomoku)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(16, 40)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(737, 40)
        Me.JalnorexPanel2.TabIndex = 62
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Dash
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 38)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(738, 2)
        Me.JalnorexLine42.TabIndex = 536
        Me.JalnorexLine42.TabStop = False
        '
        'lblKingaku
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance23
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 30
        Me.lblKingaku.JustifyPaddingRight = 30
        Me.lblKingaku.Location = New System.Drawing.Point(560, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(177, 40)
        Me.lblKingaku.TabIndex = 1
        Me.lblKingaku.Text = "金額"
        '
        'lblKomoku
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance24
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 100
        Me.lblKomoku.JustifyPaddingRight = 100
        Me.lblKomoku.Location = New System.Drawing.Point(0, 0)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(561, 40)
        Me.lblKomoku.TabIndex = 0
        Me.lblKomoku.Text = "項目"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        HeaderAppearance25.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = HeaderAppearance25
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 532
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(15, 39)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(739, 472)
        Me.JalnorexLine39.TabIndex = 533
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.VerCenterLine
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(752, 40)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(2, 471)
        Me.JalnorexLine40.TabIndex = 534
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Dash
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(15, 511)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(739, 2)
        Me.JalnorexLine41.TabIndex = 535
        Me.JalnorexLine41.TabStop = False
        '
        'frmShzFuhyo2
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.JalnorexLine41)
        Me.Controls.Add(Me.JalnorexLine40)
        Me.Controls.Add(Me.JalnorexPanel2)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.JalnorexLine39)
        Me.Name = "frmShzFuhyo2"
        Me.Controls.SetChildIndex(Me.JalnorexLine39, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine40, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine41, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlShin.ResumeLayout(False)
        CType(Me.txtKojokadaityoseizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoSiiregakuzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasidaoreKaishuShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTenyoTyoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeigakuTyoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHikazeiKyotsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageNomi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyohizeigakuTyoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeikamotsuSyohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiYushutsukin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMenzeiUriagegaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiSyohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiSiharaiTaika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKobetsuKojoKazeiSiirezeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiSiirezeigakuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageWariai95over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisanJotoTaika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiJotoTaika2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiJototaika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriagegaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKyu.ResumeLayout(False)
        Me.JalnorexPanel2.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
