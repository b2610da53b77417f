Option Explicit On

Partial Public Class frmShzFuhyo2
    Inherits frmShzTreePageBase

#Region " コンポーネント デザイナで生成されたコード "

    '警告: この処理はコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(530, 40)
        Me.JalnorexLine47.TabIndex = 627
        Me.JalnorexLine47.TabStop = False
        '
        'lblShinKazeiHikazei2
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblShinKazeiHikazei2.Appearance = Appearance168
        Me.lblShinKazeiHikazei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKazeiHikazei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKazeiHikazei2.JustifyFull = True
        Me.lblShinKazeiHikazei2.JustifyPaddingLeft = 10
        Me.lblShinKazeiHikazei2.JustifyPaddingRight = 10
        Me.lblShinKazeiHikazei2.Location = New System.Drawing.Point(121, 99)
        Me.lblShinKazeiHikazei2.Name = "lblShinKazeiHikazei2"
        Me.lblShinKazeiHikazei2.Size = New System.Drawing.Size(408, 16)
        Me.lblShinKazeiHikazei2.TabIndex = 621
        Me.lblShinKazeiHikazei2.Text = "共通して要するもの"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inner
        Me.JalnorexLine48.Location = New System.Drawing.Point(120, 78)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(410, 40)
        Me.JalnorexLine48.TabIndex = 628
        Me.JalnorexLine48.TabStop = False
        '
        'txtKojokadaityoseizeigaku
        '
        Me.txtKojokadaityoseizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojokadaityoseizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojokadaityoseizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKojokadaityoseizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojokadaityoseizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojokadaityoseizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojokadaityoseizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojokadaityoseizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKojokadaityoseizeigaku.Location = New System.Drawing.Point(568, 826)
        Me.txtKojokadaityoseizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojokadaityoseizeigaku.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojokadaityoseizeigaku.Name = "txtKojokadaityoseizeigaku"
        Me.txtKojokadaityoseizeigaku.ReadOnly = True
        Me.txtKojokadaityoseizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojokadaityoseizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKojokadaityoseizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojokadaityoseizeigaku.TabIndex = 15
        Me.txtKojokadaityoseizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojokadaityoseizeigaku.Value = Nothing
        '
        'txtKojoTaishoSiiregakuzei
        '
        Me.txtKojoTaishoSiiregakuzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoTaishoSiiregakuzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoSiiregakuzei.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKojoTaishoSiiregakuzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoTaishoSiiregakuzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoSiiregakuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoSiiregakuzei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoTaishoSiiregakuzei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKojoTaishoSiiregakuzei.Location = New System.Drawing.Point(568, 787)
        Me.txtKojoTaishoSiiregakuzei.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojoTaishoSiiregakuzei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoSiiregakuzei.Name = "txtKojoTaishoSiiregakuzei"
        Me.txtKojoTaishoSiiregakuzei.ReadOnly = True
        Me.txtKojoTaishoSiiregakuzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoSiiregakuzei.Size = New System.Drawing.Size(160, 25)
        Me.txtKojoTaishoSiiregakuzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoSiiregakuzei.TabIndex = 14
        Me.txtKojoTaishoSiiregakuzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoTaishoSiiregakuzei.Value = Nothing
        '
        'lblNo17
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblNo17.Appearance = Appearance44
        Me.lblNo17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.Location = New System.Drawing.Point(529, 663)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(32, 40)
        Me.lblNo17.TabIndex = 98
        Me.lblNo17.Text = "⑰"
        '
        'lblSyohizeigakuTyoseigaku
        '
        Appearance148.TextHAlignAsString = "Center"
        Appearance148.TextVAlignAsString = "Middle"
        Me.lblSyohizeigakuTyoseigaku.Appearance = Appearance148
        Me.lblSyohizeigakuTyoseigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyohizeigakuTyoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyohizeigakuTyoseigaku.JustifyFull = True
        Me.lblSyohizeigakuTyoseigaku.JustifyPaddingLeft = 5
        Me.lblSyohizeigakuTyoseigaku.JustifyPaddingRight = 5
        Me.lblSyohizeigakuTyoseigaku.Location = New System.Drawing.Point(42, 450)
        Me.lblSyohizeigakuTyoseigaku.Name = "lblSyohizeigakuTyoseigaku"
        Me.lblSyohizeigakuTyoseigaku.Size = New System.Drawing.Size(483, 16)
        Me.lblSyohizeigakuTyoseigaku.TabIndex = 592
        Me.lblSyohizeigakuTyoseigaku.Text = "場合における消費税額の調整（加算又は減算）額"
        '
        'lblNozeigimuMenjo
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblNozeigimuMenjo.Appearance = Appearance45
        Me.lblNozeigimuMenjo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeigimuMenjo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeigimuMenjo.JustifyFull = True
        Me.lblNozeigimuMenjo.JustifyPaddingLeft = 5
        Me.lblNozeigimuMenjo.JustifyPaddingRight = 5
        Me.lblNozeigimuMenjo.Location = New System.Drawing.Point(42, 434)
        Me.lblNozeigimuMenjo.Name = "lblNozeigimuMenjo"
        Me.lblNozeigimuMenjo.Size = New System.Drawing.Size(483, 16)
        Me.lblNozeigimuMenjo.TabIndex = 591
        Me.lblNozeigimuMenjo.Text = "納税義務の免除を受けない（受ける）こととなった"
        '
        'JalnorexTransparentLabel1
        '
        Me.JalnorexTransparentLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.JalnorexTransparentLabel1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JalnorexTransparentLabel1.IsEllipse = True
        Me.JalnorexTransparentLabel1.Location = New System.Drawing.Point(538, 832)
        Me.JalnorexTransparentLabel1.Name = "JalnorexTransparentLabel1"
        Me.JalnorexTransparentLabel1.Size = New System.Drawing.Size(14, 14)
        Me.JalnorexTransparentLabel1.TabIndex = 119
        Me.JalnorexTransparentLabel1.TabStop = False
        Me.JalnorexTransparentLabel1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTyosei
        '
        Me.lblTyosei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyosei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyosei.Location = New System.Drawing.Point(19, 726)
        Me.lblTyosei.Name = "lblTyosei"
        Me.lblTyosei.Size = New System.Drawing.Size(21, 47)
        Me.lblTyosei.TabIndex = 590
        Me.lblTyosei.Text = "の調整"
        '
        'lblKojogaku
        '
        Me.lblKojogaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogaku.Location = New System.Drawing.Point(2, 711)
        Me.lblKojogaku.Name = "lblKojogaku"
        Me.lblKojogaku.Size = New System.Drawing.Size(19, 60)
        Me.lblKojogaku.TabIndex = 589
        Me.lblKojogaku.Text = "控除税額"
        '
        'lblSasihiki
        '
        Me.lblSasihiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihiki.Location = New System.Drawing.Point(12, 804)
        Me.lblSasihiki.Name = "lblSasihiki"
        Me.lblSasihiki.Size = New System.Drawing.Size(19, 32)
        Me.lblSasihiki.TabIndex = 588
        Me.lblSasihiki.Text = "差引"
        '
        'lblKazeiJototaika
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKazeiJototaika.Appearance = Appearance35
        Me.lblKazeiJototaika.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiJototaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiJototaika.JustifyFull = True
        Me.lblKazeiJototaika.JustifyPaddingLeft = 8
        Me.lblKazeiJototaika.JustifyPaddingRight = 10
        Me.lblKazeiJototaika.Location = New System.Drawing.Point(63, 130)
        Me.lblKazeiJototaika.Name = "lblKazeiJototaika"
        Me.lblKazeiJototaika.Size = New System.Drawing.Size(466, 16)
        Me.lblKazeiJototaika.TabIndex = 584
        Me.lblKazeiJototaika.Text = "課税資産の譲渡等の対価の額（①＋②＋③）"
        '
        'lblKazeiUriageWariai2
        '
        Me.lblKazeiUriageWariai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageWariai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageWariai2.Location = New System.Drawing.Point(436, 286)
        Me.lblKazeiUriageWariai2.Name = "lblKazeiUriageWariai2"
        Me.lblKazeiUriageWariai2.Size = New System.Drawing.Size(83, 15)
        Me.lblKazeiUriageWariai2.TabIndex = 583
        Me.lblKazeiUriageWariai2.Text = "（④／⑦）"
        '
        'lblSisanJotoTaika
        '
        Appearance154.TextHAlignAsString = "Center"
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblSisanJotoTaika.Appearance = Appearance154
        Me.lblSisanJotoTaika.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSisanJotoTaika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSisanJotoTaika.JustifyFull = True
        Me.lblSisanJotoTaika.JustifyPaddingLeft = 8
        Me.lblSisanJotoTaika.JustifyPaddingRight = 10
        Me.lblSisanJotoTaika.Location = New System.Drawing.Point(63, 248)
        Me.lblSisanJotoTaika.Name = "lblSisanJotoTaika"
        Me.lblSisanJotoTaika.Size = New System.Drawing.Size(466, 16)
        Me.lblSisanJotoTaika.TabIndex = 582
        Me.lblSisanJotoTaika.Text = "資産の譲渡等の対価の額（⑤＋⑥）"
        '
        'lblKazeiUriageWariai1
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageWariai1.Appearance = Appearance22
        Me.lblKazeiUriageWariai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageWariai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageWariai1.JustifyFull = True
        Me.lblKazeiUriageWariai1.JustifyPaddingLeft = 8
        Me.lblKazeiUriageWariai1.Location = New System.Drawing.Point(25, 286)
        Me.lblKazeiUriageWariai1.Name = "lblKazeiUriageWariai1"
        Me.lblKazeiUriageWariai1.Size = New System.Drawing.Size(404, 16)
        Me.lblKazeiUriageWariai1.TabIndex = 581
        Me.lblKazeiUriageWariai1.Text = "課税売上割合"
        '
        'lblNo12
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = Appearance20
        Me.lblNo12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(529, 468)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(32, 40)
        Me.lblNo12.TabIndex = 83
        Me.lblNo12.Text = "⑫"
        '
        'lblKazeiSiirezeigakuGokei
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKazeiSiirezeigakuGokei.Appearance = Appearance21
        Me.lblKazeiSiirezeigakuGokei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiSiirezeigakuGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiSiirezeigakuGokei.JustifyFull = True
        Me.lblKazeiSiirezeigakuGokei.JustifyPaddingLeft = 8
        Me.lblKazeiSiirezeigakuGokei.JustifyPaddingRight = 10
        Me.lblKazeiSiirezeigakuGokei.Location = New System.Drawing.Point(2, 481)
        Me.lblKazeiSiirezeigakuGokei.Name = "lblKazeiSiirezeigakuGokei"
        Me.lblKazeiSiirezeigakuGokei.Size = New System.Drawing.Size(528, 16)
        Me.lblKazeiSiirezeigakuGokei.TabIndex = 580
        Me.lblKazeiSiirezeigakuGokei.Text = "課税仕入れ等の税額の合計額（⑨＋⑩±⑪）"
        '
        'lblNo18
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblNo18.Appearance = Appearance38
        Me.lblNo18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo18.Location = New System.Drawing.Point(529, 702)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.Size = New System.Drawing.Size(32, 40)
        Me.lblNo18.TabIndex = 108
        Me.lblNo18.Text = "⑱"
        '
        'lblSyohizeigakuTyoseigaku2
        '
        Appearance29.TextHAlignAsString = "Center"
        Me.lblSyohizeigakuTyoseigaku2.Appearance = Appearance29
        Me.lblSyohizeigakuTyoseigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyohizeigakuTyoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyohizeigakuTyoseigaku2.JustifyFull = True
        Me.lblSyohizeigakuTyoseigaku2.JustifyPaddingLeft = 10
        Me.lblSyohizeigakuTyoseigaku2.JustifyPaddingRight = 10
        Me.lblSyohizeigakuTyoseigaku2.Location = New System.Drawing.Point(44, 722)
        Me.lblSyohizeigakuTyoseigaku2.Name = "lblSyohizeigakuTyoseigaku2"
        Me.lblSyohizeigakuTyoseigaku2.Size = New System.Drawing.Size(490, 18)
        Me.lblSyohizeigakuTyoseigaku2.TabIndex = 579
        Me.lblSyohizeigakuTyoseigaku2.Text = "消費税額の調整（加算又は減算）額"
        '
        'lblKazeiUriageWariaiHendo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageWariaiHendo.Appearance = Appearance18
        Me.lblKazeiUriageWariaiHendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageWariaiHendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageWariaiHendo.JustifyFull = True
        Me.lblKazeiUriageWariaiHendo.JustifyPaddingLeft = 10
        Me.lblKazeiUriageWariaiHendo.JustifyPaddingRight = 10
        Me.lblKazeiUriageWariaiHendo.Location = New System.Drawing.Point(44, 706)
        Me.lblKazeiUriageWariaiHendo.Name = "lblKazeiUriageWariaiHendo"
        Me.lblKazeiUriageWariaiHendo.Size = New System.Drawing.Size(490, 18)
        Me.lblKazeiUriageWariaiHendo.TabIndex = 578
        Me.lblKazeiUriageWariaiHendo.Text = "課税売上割合変動時の調整対象固定資産に係る"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inner
        Me.JalnorexLine37.Location = New System.Drawing.Point(40, 702)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine37.TabIndex = 577
        Me.JalnorexLine37.TabStop = False
        '
        'lblNo19
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblNo19.Appearance = Appearance19
        Me.lblNo19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.Location = New System.Drawing.Point(529, 741)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(32, 40)
        Me.lblNo19.TabIndex = 110
        Me.lblNo19.Text = "⑲"
        '
        'lblTenyoTyoseigaku
        '
        Appearance56.TextHAlignAsString = "Center"
        Me.lblTenyoTyoseigaku.Appearance = Appearance56
        Me.lblTenyoTyoseigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTenyoTyoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenyoTyoseigaku.JustifyFull = True
        Me.lblTenyoTyoseigaku.JustifyPaddingLeft = 10
        Me.lblTenyoTyoseigaku.JustifyPaddingRight = 10
        Me.lblTenyoTyoseigaku.Location = New System.Drawing.Point(44, 760)
        Me.lblTenyoTyoseigaku.Name = "lblTenyoTyoseigaku"
        Me.lblTenyoTyoseigaku.Size = New System.Drawing.Size(490, 18)
        Me.lblTenyoTyoseigaku.TabIndex = 575
        Me.lblTenyoTyoseigaku.Text = "に転用した場合の調整（加算又は減算）額"
        '
        'lblKojokadaityoseizeigaku2
        '
        Appearance10.TextHAlignAsString = "Right"
        Me.lblKojokadaityoseizeigaku2.Appearance = Appearance10
        Me.lblKojokadaityoseizeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojokadaityoseizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojokadaityoseizeigaku2.Location = New System.Drawing.Point(142, 840)
        Me.lblKojokadaityoseizeigaku2.Name = "lblKojokadaityoseizeigaku2"
        Me.lblKojokadaityoseizeigaku2.Size = New System.Drawing.Size(384, 16)
        Me.lblKojokadaityoseizeigaku2.TabIndex = 573
        Me.lblKojokadaityoseizeigaku2.Text = "〔（⑬、⑯又は⑰の金額）±⑱±⑲〕がマイナスの時"
        '
        'lblKojokadaityoseizeigaku
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKojokadaityoseizeigaku.Appearance = Appearance36
        Me.lblKojokadaityoseizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojokadaityoseizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojokadaityoseizeigaku.JustifyFull = True
        Me.lblKojokadaityoseizeigaku.JustifyPaddingLeft = 10
        Me.lblKojokadaityoseizeigaku.JustifyPaddingRight = 5
        Me.lblKojokadaityoseizeigaku.Location = New System.Drawing.Point(44, 824)
        Me.lblKojokadaityoseizeigaku.Name = "lblKojokadaityoseizeigaku"
        Me.lblKojokadaityoseizeigaku.Size = New System.Drawing.Size(485, 18)
        Me.lblKojokadaityoseizeigaku.TabIndex = 571
        Me.lblKojokadaityoseizeigaku.Text = "控除過大調整税額"
        '
        'lblKojoTaishoSiiregakuzei2
        '
        Appearance39.TextHAlignAsString = "Right"
        Me.lblKojoTaishoSiiregakuzei2.Appearance = Appearance39
        Me.lblKojoTaishoSiiregakuzei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoSiiregakuzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoSiiregakuzei2.Location = New System.Drawing.Point(165, 801)
        Me.lblKojoTaishoSiiregakuzei2.Name = "lblKojoTaishoSiiregakuzei2"
        Me.lblKojoTaishoSiiregakuzei2.Size = New System.Drawing.Size(361, 15)
        Me.lblKojoTaishoSiiregakuzei2.TabIndex = 569
        Me.lblKojoTaishoSiiregakuzei2.Text = "〔（⑬、⑯又は⑰の金額）±⑱±⑲〕がプラスの時"
        '
        'lblTani
        '
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(716, 271)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(16, 8)
        Me.lblTani.TabIndex = 563
        Me.lblTani.Text = "％"
        '
        'txtKasidaoreKaishuShohizeigaku
        '
        Me.txtKasidaoreKaishuShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasidaoreKaishuShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKasidaoreKaishuShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaoreKaishuShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaoreKaishuShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasidaoreKaishuShohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaoreKaishuShohizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKasidaoreKaishuShohizeigaku.Location = New System.Drawing.Point(568, 866)
        Me.txtKasidaoreKaishuShohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKasidaoreKaishuShohizeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKasidaoreKaishuShohizeigaku.Name = "txtKasidaoreKaishuShohizeigaku"
        Me.txtKasidaoreKaishuShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasidaoreKaishuShohizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKasidaoreKaishuShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaoreKaishuShohizeigaku.TabIndex = 16
        Me.txtKasidaoreKaishuShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasidaoreKaishuShohizeigaku.Value = Nothing
        '
        'txtTenyoTyoseigaku
        '
        Me.txtTenyoTyoseigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTenyoTyoseigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTenyoTyoseigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTenyoTyoseigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTenyoTyoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTenyoTyoseigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTenyoTyoseigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTenyoTyoseigaku.Location = New System.Drawing.Point(568, 749)
        Me.txtTenyoTyoseigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTenyoTyoseigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTenyoTyoseigaku.Name = "txtTenyoTyoseigaku"
        Me.txtTenyoTyoseigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTenyoTyoseigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtTenyoTyoseigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTenyoTyoseigaku.TabIndex = 13
        Me.txtTenyoTyoseigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTenyoTyoseigaku.Value = Nothing
        '
        'txtShohizeigakuTyoseigaku
        '
        Me.txtShohizeigakuTyoseigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeigakuTyoseigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShohizeigakuTyoseigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeigakuTyoseigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigakuTyoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeigakuTyoseigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeigakuTyoseigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShohizeigakuTyoseigaku.Location = New System.Drawing.Point(568, 710)
        Me.txtShohizeigakuTyoseigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShohizeigakuTyoseigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShohizeigakuTyoseigaku.Name = "txtShohizeigakuTyoseigaku"
        Me.txtShohizeigakuTyoseigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizeigakuTyoseigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtShohizeigakuTyoseigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigakuTyoseigaku.TabIndex = 12
        Me.txtShohizeigakuTyoseigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeigakuTyoseigaku.Value = Nothing
        '
        'txtKazeiHikazeiKyotsu
        '
        Me.txtKazeiHikazeiKyotsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHikazeiKyotsu.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKazeiHikazeiKyotsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiHikazeiKyotsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHikazeiKyotsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHikazeiKyotsu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiHikazeiKyotsu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiHikazeiKyotsu.Location = New System.Drawing.Point(568, 592)
        Me.txtKazeiHikazeiKyotsu.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiHikazeiKyotsu.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiHikazeiKyotsu.Name = "txtKazeiHikazeiKyotsu"
        Me.txtKazeiHikazeiKyotsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHikazeiKyotsu.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiHikazeiKyotsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHikazeiKyotsu.TabIndex = 11
        Me.txtKazeiHikazeiKyotsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiHikazeiKyotsu.Value = Nothing
        '
        'txtKazeiUriageNomi
        '
        Me.txtKazeiUriageNomi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageNomi.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKazeiUriageNomi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageNomi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.MostRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub

#End Region

End Class
