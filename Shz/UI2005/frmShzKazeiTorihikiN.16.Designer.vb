Partial Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'RowNumberLabel7
        '
        Appearance291.BorderColor = System.Drawing.Color.Black
        Appearance291.TextHAlignAsString = "Center"
        Appearance291.TextVAlignAsString = "Middle"
        Me.RowNumberLabel7.Appearance = Appearance291
        Me.RowNumberLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel7.Location = New System.Drawing.Point(184, 211)
        Me.RowNumberLabel7.Name = "lblNo7"
        Me.RowNumberLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel7.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel7.TabIndex = 857
        Me.RowNumberLabel7.Text = "⑦"
        '
        'RowNumberLabel6
        '
        Appearance292.BorderColor = System.Drawing.Color.Black
        Appearance292.TextHAlignAsString = "Center"
        Appearance292.TextVAlignAsString = "Middle"
        Me.RowNumberLabel6.Appearance = Appearance292
        Me.RowNumberLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel6.Location = New System.Drawing.Point(184, 187)
        Me.RowNumberLabel6.Name = "lblNo6"
        Me.RowNumberLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel6.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel6.TabIndex = 856
        Me.RowNumberLabel6.Text = "⑥"
        '
        'RowNumberLabel5
        '
        Appearance293.BorderColor = System.Drawing.Color.Black
        Appearance293.TextHAlignAsString = "Center"
        Appearance293.TextVAlignAsString = "Middle"
        Me.RowNumberLabel5.Appearance = Appearance293
        Me.RowNumberLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel5.Location = New System.Drawing.Point(184, 163)
        Me.RowNumberLabel5.Name = "lblNo5"
        Me.RowNumberLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel5.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel5.TabIndex = 855
        Me.RowNumberLabel5.Text = "⑤"
        '
        'RowNumberLabel4
        '
        Appearance294.BorderColor = System.Drawing.Color.Black
        Appearance294.TextHAlignAsString = "Center"
        Appearance294.TextVAlignAsString = "Middle"
        Me.RowNumberLabel4.Appearance = Appearance294
        Me.RowNumberLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel4.Location = New System.Drawing.Point(184, 139)
        Me.RowNumberLabel4.Name = "lblNo4"
        Me.RowNumberLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel4.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel4.TabIndex = 853
        Me.RowNumberLabel4.Text = "④"
        '
        'RowNumberLabel3
        '
        Appearance295.BorderColor = System.Drawing.Color.Black
        Appearance295.TextHAlignAsString = "Center"
        Appearance295.TextVAlignAsString = "Middle"
        Me.RowNumberLabel3.Appearance = Appearance295
        Me.RowNumberLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel3.Location = New System.Drawing.Point(184, 91)
        Me.RowNumberLabel3.Name = "lblNo3"
        Me.RowNumberLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel3.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel3.TabIndex = 852
        Me.RowNumberLabel3.Text = "③"
        '
        'RowNumberLabel2
        '
        Appearance296.BorderColor = System.Drawing.Color.Black
        Appearance296.TextHAlignAsString = "Center"
        Appearance296.TextVAlignAsString = "Middle"
        Me.RowNumberLabel2.Appearance = Appearance296
        Me.RowNumberLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel2.Location = New System.Drawing.Point(184, 43)
        Me.RowNumberLabel2.Name = "lblNo2"
        Me.RowNumberLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel2.Size = New System.Drawing.Size(34, 49)
        Me.RowNumberLabel2.TabIndex = 851
        Me.RowNumberLabel2.Text = "②"
        '
        'RowNumberLabel1
        '
        Appearance297.BorderColor = System.Drawing.Color.Black
        Appearance297.TextHAlignAsString = "Center"
        Appearance297.TextVAlignAsString = "Middle"
        Me.RowNumberLabel1.Appearance = Appearance297
        Me.RowNumberLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel1.Location = New System.Drawing.Point(184, -1)
        Me.RowNumberLabel1.Name = "lblNo1"
        Me.RowNumberLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel1.Size = New System.Drawing.Size(34, 45)
        Me.RowNumberLabel1.TabIndex = 850
        Me.RowNumberLabel1.Text = "①"
        '
        'lblShunyuTotal
        '
        Appearance298.BorderColor = System.Drawing.Color.Black
        Appearance298.TextHAlignAsString = "Center"
        Appearance298.TextVAlignAsString = "Middle"
        Me.lblShunyuTotal.Appearance = Appearance298
        Me.lblShunyuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuTotal.Location = New System.Drawing.Point(34, 211)
        Me.lblShunyuTotal.Name = "lblShunyuTotal"
        Me.lblShunyuTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShunyuTotal.Size = New System.Drawing.Size(151, 25)
        Me.lblShunyuTotal.TabIndex = 849
        Me.lblShunyuTotal.Text = "計"
        '
        'lblNosanTanaKimatsu
        '
        Appearance299.BorderColor = System.Drawing.Color.Black
        Appearance299.TextHAlignAsString = "Center"
        Appearance299.TextVAlignAsString = "Middle"
        Me.lblNosanTanaKimatsu.Appearance = Appearance299
        Me.lblNosanTanaKimatsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNosanTanaKimatsu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNosanTanaKimatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanTanaKimatsu.Location = New System.Drawing.Point(137, 187)
        Me.lblNosanTanaKimatsu.Name = "lblNosanTanaKimatsu"
        Me.lblNosanTanaKimatsu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNosanTanaKimatsu.Size = New System.Drawing.Size(48, 25)
        Me.lblNosanTanaKimatsu.TabIndex = 848
        Me.lblNosanTanaKimatsu.Text = "期末"
        '
        'lblNosanTanaKishu
        '
        Appearance300.BorderColor = System.Drawing.Color.Black
        Appearance300.TextHAlignAsString = "Center"
        Appearance300.TextVAlignAsString = "Middle"
        Me.lblNosanTanaKishu.Appearance = Appearance300
        Me.lblNosanTanaKishu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNosanTanaKishu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNosanTanaKishu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanTanaKishu.Location = New System.Drawing.Point(137, 163)
        Me.lblNosanTanaKishu.Name = "lblNosanTanaKishu"
        Me.lblNosanTanaKishu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNosanTanaKishu.Size = New System.Drawing.Size(48, 25)
        Me.lblNosanTanaKishu.TabIndex = 847
        Me.lblNosanTanaKishu.Text = "期首"
        '
        'lblNosanTana
        '
        Appearance301.BorderColor = System.Drawing.Color.Black
        Appearance301.TextHAlignAsString = "Center"
        Appearance301.TextVAlignAsString = "Middle"
        Me.lblNosanTana.Appearance = Appearance301
        Me.lblNosanTana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNosanTana.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNosanTana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanTana.Location = New System.Drawing.Point(34, 163)
        Me.lblNosanTana.Name = "lblNosanTana"
        Me.lblNosanTana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNosanTana.Size = New System.Drawing.Size(104, 49)
        Me.lblNosanTana.TabIndex = 846
        Me.lblNosanTana.Text = "農産物の棚卸高"
        '
        'lblShunyuShoKei
        '
        Appearance302.BorderColor = System.Drawing.Color.Black
        Appearance302.TextHAlignAsString = "Center"
        Appearance302.TextVAlignAsString = "Middle"
        Me.lblShunyuShoKei.Appearance = Appearance302
        Me.lblShunyuShoKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuShoKei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuShoKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuShoKei.JustifyFull = True
        Me.lblShunyuShoKei.Location = New System.Drawing.Point(43, 143)
        Me.lblShunyuShoKei.Name = "lblShunyuShoKei"
        Me.lblShunyuShoKei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShunyuShoKei.Size = New System.Drawing.Size(133, 20)
        Me.lblShunyuShoKei.TabIndex = 845
        Me.lblShunyuShoKei.Text = "小計"
        '
        'lblMiSeijyukuKajyuShunyu
        '
        Appearance303.BorderColor = System.Drawing.Color.Black
        Appearance303.TextHAlignAsString = "Center"
        Appearance303.TextVAlignAsString = "Middle"
        Me.lblMiSeijyukuKajyuShunyu.Appearance = Appearance303
        Me.lblMiSeijyukuKajyuShunyu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMiSeijyukuKajyuShunyu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMiSeijyukuKajyuShunyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiSeijyukuKajyuShunyu.JustifyFull = True
        Me.lblMiSeijyukuKajyuShunyu.Location = New System.Drawing.Point(43, 119)
        Me.lblMiSeijyukuKajyuShunyu.Name = "lblMiSeijyukuKajyuShunyu"
        Me.lblMiSeijyukuKajyuShunyu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMiSeijyukuKajyuShunyu.Size = New System.Drawing.Size(133, 20)
        Me.lblMiSeijyukuKajyuShunyu.TabIndex = 844
        Me.lblMiSeijyukuKajyuShunyu.Text = "未成熟果樹収入"
        '
        'lblZatsushunyu
        '
        Appearance304.BorderColor = System.Drawing.Color.Black
        Appearance304.TextHAlignAsString = "Center"
        Appearance304.TextVAlignAsString = "Middle"
        Me.lblZatsushunyu.Appearance = Appearance304
        Me.lblZatsushunyu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZatsushunyu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZatsushunyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZatsushunyu.JustifyFull = True
        Me.lblZatsushunyu.Location = New System.Drawing.Point(43, 95)
        Me.lblZatsushunyu.Name = "lblZatsushunyu"
        Me.lblZatsushunyu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZatsushunyu.Size = New System.Drawing.Size(133, 20)
        Me.lblZatsushunyu.TabIndex = 843
        Me.lblZatsushunyu.Text = "雑収入"
        '
        'lblKingaku
        '
        Appearance305.BorderColor = System.Drawing.Color.Black
        Appearance305.TextHAlignAsString = "Center"
        Appearance305.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance305
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.Location = New System.Drawing.Point(129, 43)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKingaku.Size = New System.Drawing.Size(56, 49)
        Me.lblKingaku.TabIndex = 842
        Me.lblKingaku.Text = "金 額"
        '
        'lblJigyoSyohi
        '
        Appearance306.BorderColor = System.Drawing.Color.Black
        Appearance306.TextHAlignAsString = "Center"
        Appearance306.TextVAlignAsString = "Middle"
        Me.lblJigyoSyohi.Appearance = Appearance306
        Me.lblJigyoSyohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoSyohi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoSyohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoSyohi.Location = New System.Drawing.Point(34, 67)
        Me.lblJigyoSyohi.Name = "lblJigyoSyohi"
        Me.lblJigyoSyohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJigyoSyohi.Size = New System.Drawing.Size(96, 25)
        Me.lblJigyoSyohi.TabIndex = 841
        Me.lblJigyoSyohi.Text = "事 業 消 費"
        '
        'lblKajiSyohi
        '
        Appearance307.BorderColor = System.Drawing.Color.Black
        Appearance307.TextHAlignAsString = "Center"
        Appearance307.TextVAlignAsString = "Middle"
        Me.lblKajiSyohi.Appearance = Appearance307
        Me.lblKajiSyohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKajiSyohi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKajiSyohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKajiSyohi.Location = New System.Drawing.Point(34, 43)
        Me.lblKajiSyohi.Name = "lblKajiSyohi"
        Me.lblKajiSyohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKajiSyohi.Size = New System.Drawing.Size(96, 25)
        Me.lblKajiSyohi.TabIndex = 840
        Me.lblKajiSyohi.Text = "家 事 消 費"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine50.Location = New System.Drawing.Point(184, 717)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine50.TabIndex = 992
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine49.Location = New System.Drawing.Point(184, 573)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine49.TabIndex = 997
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine48.Location = New System.Drawing.Point(184, 597)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine48.TabIndex = 997
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine47.Location = New System.Drawing.Point(184, 621)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine47.TabIndex = 996
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine46.Location = New System.Drawing.Point(184, 645)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine46.TabIndex = 995
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine45.Location = New System.Drawing.Point(184, 669)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine45.TabIndex = 994
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine44.Location = New System.Drawing.Point(184, 693)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine44.TabIndex = 993
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine43.Location = New System.Drawing.Point(184, 741)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine43.TabIndex = 992
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine42.Location = New System.Drawing.Point(184, 765)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine42.TabIndex = 991
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine41.Location = New System.Drawing.Point(184, 549)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine41.TabIndex = 990
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine54.Location = New System.Drawing.Point(184, 861)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(34, 40)
        Me.JalnorexLine54.TabIndex = 1013
        Me.JalnorexLine54.TabStop = False
        '
        'lblNo36
        '
        Me.lblNo36.BackColor = System.Drawing.Color.LightGray
        Me.lblNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo36.IsEllipse = True
        Me.lblNo36.Location = New System.Drawing.Point(198, 9)
        Me.lblNo36.Name = "lblNo36"
        Me.lblNo36.Size = New System.Drawing.Size(14, 14)
        Me.lblNo36.TabIndex = 1015
        Me.lblNo36.TabStop = False
        Me.lblNo36.Text = "36"
        Me.lblNo36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine56.Location = New System.Drawing.Point(189, 2)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(34, 28)
        Me.JalnorexLine56.TabIndex = 1016
        Me.JalnorexLine56.TabStop = False
        '
        'lblSasihikiKingaku
        '
        Appearance308.TextHAlignAsString = "Center"
        Appearance308.TextVAlignAsString = "Middle"
        Me.lblSasihikiKingaku.Appearance = Appearance308
        Me.lblSasihikiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiKingaku.JustifyFull = True
        Me.lblSasihikiKingaku.Location = New System.Drawing.Point(13, 8)
        Me.lblSasihikiKingaku.Name = "lblSasihikiKingaku"
        Me.lblSasihikiKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSasihikiKingaku.Size = New System.Drawing.Size(168, 19)
        Me.lblSasihikiKingaku.TabIndex = 1014
        Me.lblSasihikiKingaku.Text = "差引金額"
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine151.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine151.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TripleLine
        Me.JalnorexLine151.Location = New System.Drawing.Point(549, 3)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(163, 27)
        Me.JalnorexLine151.TabIndex = 1190
        Me.JalnorexLine151.TabStop = False
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine152.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine152.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TripleLine
        Me.JalnorexLine152.Location = New System.Drawing.Point(386, 4)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(163, 26)
        Me.JalnorexLine152.TabIndex = 1189
        Me.JalnorexLine152.TabStop = False
        '
        'txtSasihikiKingakuA
        '
        Me.txtSasihikiKingakuA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingakuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikiKingakuA.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSasihikiKingakuA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingakuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingakuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingakuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikiKingakuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingakuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSasihikiKingakuA.Location = New System.Drawing.Point(224, 6)
        Me.txtSasihikiKingakuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikiKingakuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSasihikiKingakuA.Name = "txtSasihikiKingakuA"
        Me.txtSasihikiKingakuA.ReadOnly = True
        Me.txtSasihikiKingakuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.SetNextControl, GrapeCity.Win.Input.KeyActions.SetPreviousControl})
        Me.txtSasihikiKingakuA.Size = New System.Drawing.Size(160, 22)
        Me.txtSasihikiKingakuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingakuA.TabIndex = 115
        Me.txtSasihikiKingakuA.TabStop = False
        Me.txtSasihikiKingakuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSasihikiKingakuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikiKingakuA.Value = Nothing
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine155.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine155.Location = New System.Drawing.Point(548, 2)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(164, 29)
        Me.JalnorexLine155.TabIndex = 1184
        Me.JalnorexLine155.TabStop = False
        '
        'JalnorexLine156
        '
        Me.JalnorexLine156.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine156.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine156.Location = New System.Drawing.Point(385, 3)
        Me.JalnorexLine156.Name = "JalnorexLine156"
        Me.JalnorexLine156.Size = New System.Drawing.Size(164, 27)
        Me.JalnorexLine156.TabIndex = 1183
        Me.JalnorexLine156.TabStop = False
        '
        'JalnorexLine157
        '
        Me.JalnorexLine157.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine157.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine157.Location = New System.Drawing.Point(222, 2)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(165, 29)
        Me.JalnorexLine157.TabIndex = 1182
        Me.JalnorexLine157.TabStop = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel1.Controls.Add(Me.lblSasihikiKingaku)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine2)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine193)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine198)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine188)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine196)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine151)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine155)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine152)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine156)
        Me.JalnorexPanel1.Controls.Add(Me.txtSasihikiKingakuA)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine157)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo36)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine56)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(43, 481)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(713, 31)
        Me.JalnorexPanel1.TabIndex = 1191
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickBottomSplittedAndThickTop
        Me.JalnorexLine2.LineWidth = 0
        Me.JalnorexLine2.Location = New System.Drawing.Point(8, 6)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(181, 21)
        Me.JalnorexLine2.TabIndex = 1245
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine193
        '
        Me.JalnorexLine193.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine193.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine193.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ThickTop
        Me.JalnorexLine193.LineWidth = 2
        Me.JalnorexLine193.Location = New System.Drawing.Point(5, 3)
        Me.JalnorexLine193.Name = "JalnorexLine193"
        Me.JalnorexLine193.Size = New System.Drawing.Size(706, 2)
        Me.JalnorexLine193.TabIndex = 1244
        Me.JalnorexLine193.TabStop = False
    End Sub

End Class
