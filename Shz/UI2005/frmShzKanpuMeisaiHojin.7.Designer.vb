Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase

    ''' <summary>
    ''' デザイナーサポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim appNo2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appNo1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appHanbaihi As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appSonekikamoku As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appKbn1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appSonota1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appEigyogaiHiyo As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzKanpuMeisaiHojin))
        '
        'NumberLabel3
        '
        Me.NumberLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel3.Location = New System.Drawing.Point(234, 179)
        Me.NumberLabel3.Name = "lblNo3"
        Me.NumberLabel3.Size = New System.Drawing.Size(32, 42)
        Me.NumberLabel3.TabIndex = 1590
        Me.NumberLabel3.Text = "③"
        '
        'NumberLabel2
        '
        appNo2.TextHAlignAsString = "Center"
        appNo2.TextVAlignAsString = "Middle"
        Me.NumberLabel2.Appearance = appNo2
        Me.NumberLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel2.Location = New System.Drawing.Point(234, 140)
        Me.NumberLabel2.Name = "lblNo2"
        Me.NumberLabel2.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel2.TabIndex = 1587
        Me.NumberLabel2.Text = "②"
        '
        'NumberLabel1
        '
        appNo1.TextHAlignAsString = "Center"
        appNo1.TextVAlignAsString = "Middle"
        Me.NumberLabel1.Appearance = appNo1
        Me.NumberLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel1.Location = New System.Drawing.Point(234, 101)
        Me.NumberLabel1.Name = "lblNo1"
        Me.NumberLabel1.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel1.TabIndex = 1585
        Me.NumberLabel1.Text = "①"
        '
        'lblHanbaihi
        '
        appHanbaihi.TextHAlignAsString = "Center"
        appHanbaihi.TextVAlignAsString = "Middle"
        Me.lblHanbaihi.Appearance = appHanbaihi
        Me.lblHanbaihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHanbaihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHanbaihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanbaihi.JustifyFull = True
        Me.lblHanbaihi.JustifyPaddingLeft = 20
        Me.lblHanbaihi.JustifyPaddingRight = 20
        Me.lblHanbaihi.Location = New System.Drawing.Point(39, 140)
        Me.lblHanbaihi.Name = "lblHanbaihi"
        Me.lblHanbaihi.Size = New System.Drawing.Size(196, 40)
        Me.lblHanbaihi.TabIndex = 1575
        Me.lblHanbaihi.Text = "販売費・一般管理費"
        '
        'lblSonekikamoku
        '
        appSonekikamoku.TextHAlignAsString = "Center"
        appSonekikamoku.TextVAlignAsString = "Middle"
        Me.lblSonekikamoku.Appearance = appSonekikamoku
        Me.lblSonekikamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonekikamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSonekikamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonekikamoku.Location = New System.Drawing.Point(8, 101)
        Me.lblSonekikamoku.Name = "lblSonekikamoku"
        Me.lblSonekikamoku.Size = New System.Drawing.Size(32, 196)
        Me.lblSonekikamoku.TabIndex = 1572
        Me.lblSonekikamoku.Text = "損" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "益" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "科" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "目"
        '
        'CategoryLabel1
        '
        appKbn1.TextHAlignAsString = "Center"
        appKbn1.TextVAlignAsString = "Middle"
        Me.CategoryLabel1.Appearance = appKbn1
        Me.CategoryLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CategoryLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CategoryLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CategoryLabel1.JustifyFull = True
        Me.CategoryLabel1.JustifyPaddingLeft = 80
        Me.CategoryLabel1.JustifyPaddingRight = 80
        Me.CategoryLabel1.Location = New System.Drawing.Point(8, 62)
        Me.CategoryLabel1.Name = "lblKbn1"
        Me.CategoryLabel1.Size = New System.Drawing.Size(258, 40)
        Me.CategoryLabel1.TabIndex = 1569
        Me.CategoryLabel1.Text = "区分"
        '
        'lblSonota1
        '
        appSonota1.TextHAlignAsString = "Center"
        appSonota1.TextVAlignAsString = "Middle"
        Me.lblSonota1.Appearance = appSonota1
        Me.lblSonota1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonota1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSonota1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonota1.JustifyFull = True
        Me.lblSonota1.JustifyPaddingLeft = 20
        Me.lblSonota1.JustifyPaddingRight = 20
        Me.lblSonota1.Location = New System.Drawing.Point(39, 218)
        Me.lblSonota1.Name = "lblSonota1"
        Me.lblSonota1.Size = New System.Drawing.Size(196, 40)
        Me.lblSonota1.TabIndex = 1664
        Me.lblSonota1.Text = "その他"
        '
        'NonOperatingExpenseLabel
        '
        appEigyogaiHiyo.TextHAlignAsString = "Center"
        appEigyogaiHiyo.TextVAlignAsString = "Middle"
        Me.NonOperatingExpenseLabel.Appearance = appEigyogaiHiyo
        Me.NonOperatingExpenseLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NonOperatingExpenseLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NonOperatingExpenseLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NonOperatingExpenseLabel.JustifyFull = True
        Me.NonOperatingExpenseLabel.JustifyPaddingLeft = 20
        Me.NonOperatingExpenseLabel.JustifyPaddingRight = 20
        Me.NonOperatingExpenseLabel.Location = New System.Drawing.Point(39, 177)
        Me.NonOperatingExpenseLabel.Name = "lblEigyogaiHiyo"
        Me.NonOperatingExpenseLabel.Size = New System.Drawing.Size(196, 44)
        Me.NonOperatingExpenseLabel.TabIndex = 1665
        Me.NonOperatingExpenseLabel.Text = "営業外費用"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(7, 61)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 479)
        Me.JalnorexLine1.TabIndex = 1643
        Me.JalnorexLine1.TabStop = False
        '
        'txtTokushuJijo
        '
        Me.txtTokushuJijo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokushuJijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTokushuJijo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokushuJijo.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Auto
        Me.txtTokushuJijo.IsScaleChanging = False
        Me.txtTokushuJijo.Location = New System.Drawing.Point(11, 1244)
        Me.txtTokushuJijo.MaxLength = 80
        Me.txtTokushuJijo.MaxRow = 4
        Me.txtTokushuJijo.Name = "txtTokushuJijo"
        Me.txtTokushuJijo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTokushuJijo.Size = New System.Drawing.Size(649, 71)
        Me.txtTokushuJijo.TabIndex = 20
        Me.txtTokushuJijo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine80.Location = New System.Drawing.Point(8, 1241)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(655, 77)
        Me.JalnorexLine80.TabIndex = 1567
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine81.LineWidth = 2
        Me.JalnorexLine81.Location = New System.Drawing.Point(7, 1240)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(657, 79)
        Me.JalnorexLine81.TabIndex = 1568
        Me.JalnorexLine81.TabStop = False
        '
        'lblTokushuJijo
        '
        Me.lblTokushuJijo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokushuJijo.Location = New System.Drawing.Point(0, 1223)
        Me.lblTokushuJijo.Name = "lblTokushuJijo"
        Me.lblTokushuJijo.Size = New System.Drawing.Size(670, 17)
        Me.lblTokushuJijo.TabIndex = 1564
        Me.lblTokushuJijo.Text = "４ 当課税期間中の特殊事情(顕著な増減事項等及びその理由を記載してください。)"
        '
        'lblCaution2
        '
        Me.lblCaution2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution2.Location = New System.Drawing.Point(30, 865)
        Me.lblCaution2.Name = "lblCaution2"
        Me.lblCaution2.Size = New System.Drawing.Size(800, 16)
        Me.lblCaution2.TabIndex = 1560
        Me.lblCaution2.Text = "取得年月日等欄の「継続」にチェックを付けてください。"
        '
        'lblCaution4
        '
        Me.lblCaution4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution4.Location = New System.Drawing.Point(30, 899)
        Me.lblCaution4.Name = "lblCaution4"
        Me.lblCaution4.Size = New System.Drawing.Size(800, 16)
        Me.lblCaution4.TabIndex = 1560
        Me.lblCaution4.Text = "しても差し支えありません。"
        '
        'lblCaution3
        '
        Me.lblCaution3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution3.Location = New System.Drawing.Point(7, 883)
        Me.lblCaution3.Name = "lblCaution3"
        Me.lblCaution3.Size = New System.Drawing.Size(825, 16)
        Me.lblCaution3.TabIndex = 1560
        Me.lblCaution3.Text = "  2 取引先の登録番号欄に登録番号を記載した場合、取引先の氏名(名称)欄及び取引先の住所(所在地)欄の記載を省略"
        '
        'lblCaution1
        '
        Me.lblCaution1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution1.Location = New System.Drawing.Point(7, 849)
        Me.lblCaution1.Name = "lblCaution1"
        Me.lblCaution1.Size = New System.Drawing.Size(825, 16)
        Me.lblCaution1.TabIndex = 1560
        Me.lblCaution1.Text = "※1 継続的に課税資産の取得をおこなっている取引先のものについては、当課税期間中の取引金額の合計額を記載し、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　"
        '
        'lblTanaoroshiTitle
        '
        Me.lblTanaoroshiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanaoroshiTitle.Location = New System.Drawing.Point(1, 559)
        Me.lblTanaoroshiTitle.Name = "lblTanaoroshiTitle"
        Me.lblTanaoroshiTitle.Size = New System.Drawing.Size(795, 16)
        Me.lblTanaoroshiTitle.TabIndex = 1559
        Me.lblTanaoroshiTitle.Text = "(2) 主な棚卸資産・原材料等の取得（取引金額が100万円以上の取引を上位5番目まで記載してください。）"
        '
        'lblKoteiShisanTitle
        '
        Me.lblKoteiShisanTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiShisanTitle.Location = New System.Drawing.Point(1, 918)
        Me.lblKoteiShisanTitle.Name = "lblKoteiShisanTitle"
        Me.lblKoteiShisanTitle.Size = New System.Drawing.Size(788, 16)
        Me.lblKoteiShisanTitle.TabIndex = 1492
        Me.lblKoteiShisanTitle.Text = "(3) 主な固定資産等の取得(1件当たりの取引金額が100万円以上の取引を上位10番目まで記載してください。)"
        '
        'lblShiireKingakuMeisai
        '
        Me.lblShiireKingakuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiireKingakuMeisai.Location = New System.Drawing.Point(1, 21)
        Me.lblShiireKingakuMeisai.Name = "lblShiireKingakuMeisai"
        Me.lblShiireKingakuMeisai.Size = New System.Drawing.Size(190, 16)
        Me.lblShiireKingakuMeisai.TabIndex = 16
        Me.lblShiireKingakuMeisai.Text = "(1) 仕入金額等の明細"
        '
        'lblTanni
        '
        Me.lblTanni.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanni.Location = New System.Drawing.Point(743, 12)
        Me.lblTanni.Name = "lblTanni"
        Me.lblTanni.Size = New System.Drawing.Size(96, 17)
        Me.lblTanni.TabIndex = 69
        Me.lblTanni.Text = "単位：千円"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(872, 75)
        Me.uclFixGuide.TabIndex = 70
        Me.uclFixGuide.TabStop = False
        '
        'frmShzKanpuMeisaiHojin
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblTanni)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "frmShzKanpuMeisaiHojin"
        Me.Size = New System.Drawing.Size(872, 595)
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.lblTanni, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTop.ResumeLayout(False)
        CType(Me.cboKoteiShisanZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTanaShisanZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShiireZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireIgai3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessangaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiiredaka1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
