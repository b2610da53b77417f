Option Explicit On
Option Strict On

Partial Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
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
        'JalnorexLine4
        '
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(380, 67)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine4.TabIndex = 874
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(380, 43)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine5.TabIndex = 873
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(217, 67)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine3.TabIndex = 872
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(217, 43)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine1.TabIndex = 871
        Me.JalnorexLine1.TabStop = False
        '
        'AgriTaxLabel1CYen
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Top"
        Me.AgriTaxLabel1CYen.Appearance = Appearance1
        Me.AgriTaxLabel1CYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriTaxLabel1CYen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AgriTaxLabel1CYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTaxLabel1CYen.Location = New System.Drawing.Point(543, -1)
        Me.AgriTaxLabel1CYen.Name = "AgriTaxLabel1CYen"
        Me.AgriTaxLabel1CYen.Size = New System.Drawing.Size(165, 46)
        Me.AgriTaxLabel1CYen.TabIndex = 862
        Me.AgriTaxLabel1CYen.Text = "円"
        '
        'AgriTaxLabel1BYen
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Top"
        Me.AgriTaxLabel1BYen.Appearance = Appearance2
        Me.AgriTaxLabel1BYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriTaxLabel1BYen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AgriTaxLabel1BYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTaxLabel1BYen.Location = New System.Drawing.Point(380, -1)
        Me.AgriTaxLabel1BYen.Name = "AgriTaxLabel1BYen"
        Me.AgriTaxLabel1BYen.Size = New System.Drawing.Size(164, 45)
        Me.AgriTaxLabel1BYen.TabIndex = 861
        Me.AgriTaxLabel1BYen.Text = "円"
        '
        'AgriTaxLabel1AYen
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Top"
        Me.AgriTaxLabel1AYen.Appearance = Appearance3
        Me.AgriTaxLabel1AYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriTaxLabel1AYen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AgriTaxLabel1AYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTaxLabel1AYen.Location = New System.Drawing.Point(217, -1)
        Me.AgriTaxLabel1AYen.Name = "AgriTaxLabel1AYen"
        Me.AgriTaxLabel1AYen.Size = New System.Drawing.Size(164, 45)
        Me.AgriTaxLabel1AYen.TabIndex = 860
        Me.AgriTaxLabel1AYen.Text = "円"
        '
        'lblShunyuTotalNo
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShunyuTotalNo.Appearance = Appearance4
        Me.lblShunyuTotalNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuTotalNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuTotalNo.Location = New System.Drawing.Point(184, 211)
        Me.lblShunyuTotalNo.Name = "lblShunyuTotalNo"
        Me.lblShunyuTotalNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShunyuTotalNo.Size = New System.Drawing.Size(34, 25)
        Me.lblShunyuTotalNo.TabIndex = 857
        Me.lblShunyuTotalNo.Text = "⑦"
        '
        'lblNosanTanaKimatsuNo
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNosanTanaKimatsuNo.Appearance = Appearance5
        Me.lblNosanTanaKimatsuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNosanTanaKimatsuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNosanTanaKimatsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanTanaKimatsuNo.Location = New System.Drawing.Point(184, 187)
        Me.lblNosanTanaKimatsuNo.Name = "lblNosanTanaKimatsuNo"
        Me.lblNosanTanaKimatsuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNosanTanaKimatsuNo.Size = New System.Drawing.Size(34, 25)
        Me.lblNosanTanaKimatsuNo.TabIndex = 856
        Me.lblNosanTanaKimatsuNo.Text = "⑥"
        '
        'lblNosanTanaKishuNo
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNosanTanaKishuNo.Appearance = Appearance6
        Me.lblNosanTanaKishuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNosanTanaKishuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNosanTanaKishuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanTanaKishuNo.Location = New System.Drawing.Point(184, 163)
        Me.lblNosanTanaKishuNo.Name = "lblNosanTanaKishuNo"
        Me.lblNosanTanaKishuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNosanTanaKishuNo.Size = New System.Drawing.Size(34, 25)
        Me.lblNosanTanaKishuNo.TabIndex = 855
        Me.lblNosanTanaKishuNo.Text = "⑤"
        '
        'lblShunyuShoKeiNo
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShunyuShoKeiNo.Appearance = Appearance7
        Me.lblShunyuShoKeiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuShoKeiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuShoKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuShoKeiNo.Location = New System.Drawing.Point(184, 139)
        Me.lblShunyuShoKeiNo.Name = "lblShunyuShoKeiNo"
        Me.lblShunyuShoKeiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShunyuShoKeiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblShunyuShoKeiNo.TabIndex = 853
        Me.lblShunyuShoKeiNo.Text = "④"
        '
        'lblZatsushunyuNo
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblZatsushunyuNo.Appearance = Appearance8
        Me.lblZatsushunyuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZatsushunyuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZatsushunyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZatsushunyuNo.Location = New System.Drawing.Point(184, 91)
        Me.lblZatsushunyuNo.Name = "lblZatsushunyuNo"
        Me.lblZatsushunyuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZatsushunyuNo.Size = New System.Drawing.Size(34, 25)
        Me.lblZatsushunyuNo.TabIndex = 852
        Me.lblZatsushunyuNo.Text = "③"
        '
        'lblKajiJigyoSyohiKingakuNo
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKajiJigyoSyohiKingakuNo.Appearance = Appearance9
        Me.lblKajiJigyoSyohiKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKajiJigyoSyohiKingakuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKajiJigyoSyohiKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKajiJigyoSyohiKingakuNo.Location = New System.Drawing.Point(184, 43)
        Me.lblKajiJigyoSyohiKingakuNo.Name = "lblKajiJigyoSyohiKingakuNo"
        Me.lblKajiJigyoSyohiKingakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKajiJigyoSyohiKingakuNo.Size = New System.Drawing.Size(34, 49)
        Me.lblKajiJigyoSyohiKingakuNo.TabIndex = 851
        Me.lblKajiJigyoSyohiKingakuNo.Text = "②"
        '
        'lblHanbaiKingakuNo
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHanbaiKingakuNo.Appearance = Appearance10
        Me.lblHanbaiKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHanbaiKingakuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHanbaiKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHanbaiKingakuNo.Location = New System.Drawing.Point(184, -1)
        Me.lblHanbaiKingakuNo.Name = "lblHanbaiKingakuNo"
        Me.lblHanbaiKingakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHanbaiKingakuNo.Size = New System.Drawing.Size(34, 45)
        Me.lblHanbaiKingakuNo.TabIndex = 850
        Me.lblHanbaiKingakuNo.Text = "①"
        '
        'lblShunyuTotal
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShunyuTotal.Appearance = Appearance11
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
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblNosanTanaKimatsu.Appearance = Appearance12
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
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblNosanTanaKishu.Appearance = Appearance13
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
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblNosanTana.Appearance = Appearance14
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
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblShunyuShoKei.Appearance = Appearance15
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
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblMiSeijyukuKajyuShunyu.Appearance = Appearance16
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
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblZatsushunyu.Appearance = Appearance17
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
        'lblKajiJigyoSyohiKingaku
        '
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKajiJigyoSyohiKingaku.Appearance = Appearance18
        Me.lblKajiJigyoSyohiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKajiJigyoSyohiKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKajiJigyoSyohiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKajiJigyoSyohiKingaku.Location = New System.Drawing.Point(129, 43)
        Me.lblKajiJigyoSyohiKingaku.Name = "lblKajiJigyoSyohiKingaku"
        Me.lblKajiJigyoSyohiKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKajiJigyoSyohiKingaku.Size = New System.Drawing.Size(56, 49)
        Me.lblKajiJigyoSyohiKingaku.TabIndex = 842
        Me.lblKajiJigyoSyohiKingaku.Text = "金 額"
        '
        'lblJigyoSyohi
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblJigyoSyohi.Appearance = Appearance19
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
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKajiSyohi.Appearance = Appearance20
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
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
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
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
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
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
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
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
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
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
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
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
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
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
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
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
    End Sub

End Class
