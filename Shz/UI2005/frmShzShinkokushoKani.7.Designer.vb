Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim JalnorexLabel36_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKbn1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel35_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSodan_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel34_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShidoDate_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel5_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel27_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel26_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShoryakuDate_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKakunin_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsushinHidukeran_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel22_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel6_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel7_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel15_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKyokuShitei_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblChoShitei_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShido_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel14_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel8_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShinkokuKbn_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShinkokuDate_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSeiriCode_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblYohi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShokan_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblIchirenCode_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblZeimushoShoriran_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblRangaiUpper2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblRangaiUpper1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKbn2
        '
        Me.lblKbn2.TabIndex = 1254
        Me.lblKbn2.Text = "区分2"
        '
        'JalnorexLabel36
        '
        JalnorexLabel36_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel36_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel36_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel36.Appearance = JalnorexLabel36_Appearance
        Me.JalnorexLabel36.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel36.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel36.JustifyPaddingLeft = 10
        Me.JalnorexLabel36.JustifyPaddingRight = 10
        Me.JalnorexLabel36.Location = New System.Drawing.Point(249, 214)
        Me.JalnorexLabel36.Name = "JalnorexLabel36"
        Me.JalnorexLabel36.Size = New System.Drawing.Size(34, 36)
        Me.JalnorexLabel36.TabIndex = 1253
        '
        'lblKbn1
        '
        lblKbn1_Appearance.BorderColor = System.Drawing.Color.Black
        lblKbn1_Appearance.TextHAlignAsString = "Center"
        lblKbn1_Appearance.TextVAlignAsString = "Middle"
        Me.lblKbn1.Appearance = lblKbn1_Appearance
        Me.lblKbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn1.JustifyPaddingLeft = 10
        Me.lblKbn1.JustifyPaddingRight = 10
        Me.lblKbn1.Location = New System.Drawing.Point(249, 197)
        Me.lblKbn1.Name = "lblKbn1"
        Me.lblKbn1.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn1.TabIndex = 1252
        Me.lblKbn1.Text = "区分1"
        '
        'JalnorexLabel35
        '
        JalnorexLabel35_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel35_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel35_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel35.Appearance = JalnorexLabel35_Appearance
        Me.JalnorexLabel35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel35.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel35.JustifyPaddingLeft = 10
        Me.JalnorexLabel35.JustifyPaddingRight = 10
        Me.JalnorexLabel35.Location = New System.Drawing.Point(216, 214)
        Me.JalnorexLabel35.Name = "JalnorexLabel35"
        Me.JalnorexLabel35.Size = New System.Drawing.Size(34, 36)
        Me.JalnorexLabel35.TabIndex = 1251
        '
        'lblSodan
        '
        lblSodan_Appearance.BorderColor = System.Drawing.Color.Black
        lblSodan_Appearance.TextHAlignAsString = "Center"
        lblSodan_Appearance.TextVAlignAsString = "Middle"
        Me.lblSodan.Appearance = lblSodan_Appearance
        Me.lblSodan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSodan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSodan.JustifyPaddingLeft = 10
        Me.lblSodan.JustifyPaddingRight = 10
        Me.lblSodan.Location = New System.Drawing.Point(216, 197)
        Me.lblSodan.Name = "lblSodan"
        Me.lblSodan.Size = New System.Drawing.Size(34, 18)
        Me.lblSodan.TabIndex = 1250
        Me.lblSodan.Text = "相談"
        '
        'JalnorexLabel34
        '
        JalnorexLabel34_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel34_Appearance.TextHAlignAsString = "Left"
        JalnorexLabel34_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel34.Appearance = JalnorexLabel34_Appearance
        Me.JalnorexLabel34.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel34.JustifyPaddingLeft = 10
        Me.JalnorexLabel34.JustifyPaddingRight = 10
        Me.JalnorexLabel34.Location = New System.Drawing.Point(24, 214)
        Me.JalnorexLabel34.Name = "JalnorexLabel34"
        Me.JalnorexLabel34.Size = New System.Drawing.Size(193, 36)
        Me.JalnorexLabel34.TabIndex = 1249
        Me.JalnorexLabel34.Text = "平成                "
        '
        'lblShidoDate
        '
        lblShidoDate_Appearance.BorderColor = System.Drawing.Color.Black
        lblShidoDate_Appearance.TextHAlignAsString = "Center"
        lblShidoDate_Appearance.TextVAlignAsString = "Middle"
        Me.lblShidoDate.Appearance = lblShidoDate_Appearance
        Me.lblShidoDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShidoDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShidoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidoDate.JustifyPaddingLeft = 10
        Me.lblShidoDate.JustifyPaddingRight = 10
        Me.lblShidoDate.Location = New System.Drawing.Point(24, 197)
        Me.lblShidoDate.Name = "lblShidoDate"
        Me.lblShidoDate.Size = New System.Drawing.Size(193, 18)
        Me.lblShidoDate.TabIndex = 1245
        Me.lblShidoDate.Text = "指   導   年   月    日"
        '
        'JalnorexLabel5
        '
        JalnorexLabel5_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel5_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel5_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel5.Appearance = JalnorexLabel5_Appearance
        Me.JalnorexLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel5.JustifyPaddingLeft = 10
        Me.JalnorexLabel5.JustifyPaddingRight = 10
        Me.JalnorexLabel5.Location = New System.Drawing.Point(212, 152)
        Me.JalnorexLabel5.Name = "JalnorexLabel5"
        Me.JalnorexLabel5.Size = New System.Drawing.Size(136, 46)
        Me.JalnorexLabel5.TabIndex = 1244
        Me.JalnorexLabel5.Text = "    年　 月 　日"
        '
        'JalnorexLabel27
        '
        JalnorexLabel27_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel27_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel27_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel27.Appearance = JalnorexLabel27_Appearance
        Me.JalnorexLabel27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel27.JustifyPaddingLeft = 10
        Me.JalnorexLabel27.JustifyPaddingRight = 10
        Me.JalnorexLabel27.Location = New System.Drawing.Point(153, 152)
        Me.JalnorexLabel27.Name = "JalnorexLabel27"
        Me.JalnorexLabel27.Size = New System.Drawing.Size(60, 46)
        Me.JalnorexLabel27.TabIndex = 1243
        '
        'JalnorexLabel26
        '
        JalnorexLabel26_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel26_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel26_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel26.Appearance = JalnorexLabel26_Appearance
        Me.JalnorexLabel26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel26.JustifyPaddingLeft = 10
        Me.JalnorexLabel26.JustifyPaddingRight = 10
        Me.JalnorexLabel26.Location = New System.Drawing.Point(24, 152)
        Me.JalnorexLabel26.Name = "JalnorexLabel26"
        Me.JalnorexLabel26.Size = New System.Drawing.Size(130, 46)
        Me.JalnorexLabel26.TabIndex = 1242
        Me.JalnorexLabel26.Text = "   年　 月 　日"
        '
        'lblShoryakuDate
        '
        lblShoryakuDate_Appearance.BorderColor = System.Drawing.Color.Black
        lblShoryakuDate_Appearance.TextHAlignAsString = "Center"
        lblShoryakuDate_Appearance.TextVAlignAsString = "Middle"
        Me.lblShoryakuDate.Appearance = lblShoryakuDate_Appearance
        Me.lblShoryakuDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShoryakuDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShoryakuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoryakuDate.JustifyPaddingLeft = 10
        Me.lblShoryakuDate.JustifyPaddingRight = 10
        Me.lblShoryakuDate.Location = New System.Drawing.Point(212, 135)
        Me.lblShoryakuDate.Name = "lblShoryakuDate"
        Me.lblShoryakuDate.Size = New System.Drawing.Size(136, 18)
        Me.lblShoryakuDate.TabIndex = 1241
        Me.lblShoryakuDate.Text = "省  略  年  月  日"
        '
        'lblKakunin
        '
        lblKakunin_Appearance.BorderColor = System.Drawing.Color.Black
        lblKakunin_Appearance.TextHAlignAsString = "Center"
        lblKakunin_Appearance.TextVAlignAsString = "Middle"
        Me.lblKakunin.Appearance = lblKakunin_Appearance
        Me.lblKakunin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin.JustifyPaddingLeft = 10
        Me.lblKakunin.JustifyPaddingRight = 10
        Me.lblKakunin.Location = New System.Drawing.Point(153, 135)
        Me.lblKakunin.Name = "lblKakunin"
        Me.lblKakunin.Size = New System.Drawing.Size(60, 18)
        Me.lblKakunin.TabIndex = 1240
        Me.lblKakunin.Text = "確認印"
        '
        'lblTsushinHidukeran
        '
        lblTsushinHidukeran_Appearance.BorderColor = System.Drawing.Color.Black
        lblTsushinHidukeran_Appearance.TextHAlignAsString = "Center"
        lblTsushinHidukeran_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran.Appearance = lblTsushinHidukeran_Appearance
        Me.lblTsushinHidukeran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran.Location = New System.Drawing.Point(24, 135)
        Me.lblTsushinHidukeran.Name = "lblTsushinHidukeran"
        Me.lblTsushinHidukeran.Size = New System.Drawing.Size(130, 18)
        Me.lblTsushinHidukeran.TabIndex = 1239
        Me.lblTsushinHidukeran.Text = "通  信  日  付  印"
        '
        'JalnorexLabel22
        '
        JalnorexLabel22_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel22_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel22_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel22.Appearance = JalnorexLabel22_Appearance
        Me.JalnorexLabel22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel22.JustifyPaddingLeft = 10
        Me.JalnorexLabel22.JustifyPaddingRight = 10
        Me.JalnorexLabel22.Location = New System.Drawing.Point(271, 106)
        Me.JalnorexLabel22.Name = "JalnorexLabel22"
        Me.JalnorexLabel22.Size = New System.Drawing.Size(77, 30)
        Me.JalnorexLabel22.TabIndex = 1238
        '
        'JalnorexLabel6
        '
        JalnorexLabel6_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel6_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel6_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel6.Appearance = JalnorexLabel6_Appearance
        Me.JalnorexLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel6.JustifyPaddingLeft = 10
        Me.JalnorexLabel6.JustifyPaddingRight = 10
        Me.JalnorexLabel6.Location = New System.Drawing.Point(212, 106)
        Me.JalnorexLabel6.Name = "JalnorexLabel6"
        Me.JalnorexLabel6.Size = New System.Drawing.Size(60, 30)
        Me.JalnorexLabel6.TabIndex = 1237
        '
        'JalnorexLabel7
        '
        JalnorexLabel7_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel7_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel7_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel7.Appearance = JalnorexLabel7_Appearance
        Me.JalnorexLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel7.JustifyPaddingLeft = 10
        Me.JalnorexLabel7.JustifyPaddingRight = 10
        Me.JalnorexLabel7.Location = New System.Drawing.Point(153, 106)
        Me.JalnorexLabel7.Name = "JalnorexLabel7"
        Me.JalnorexLabel7.Size = New System.Drawing.Size(60, 30)
        Me.JalnorexLabel7.TabIndex = 1236
        '
        'JalnorexLabel15
        '
        JalnorexLabel15_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel15_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel15_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel15.Appearance = JalnorexLabel15_Appearance
        Me.JalnorexLabel15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel15.JustifyPaddingLeft = 10
        Me.JalnorexLabel15.JustifyPaddingRight = 10
        Me.JalnorexLabel15.Location = New System.Drawing.Point(24, 106)
        Me.JalnorexLabel15.Name = "JalnorexLabel15"
        Me.JalnorexLabel15.Size = New System.Drawing.Size(130, 30)
        Me.JalnorexLabel15.TabIndex = 1235
        '
        'lblKyokuShitei
        '
        lblKyokuShitei_Appearance.BorderColor = System.Drawing.Color.Black
        lblKyokuShitei_Appearance.TextHAlignAsString = "Center"
        lblKyokuShitei_Appearance.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei.Appearance = lblKyokuShitei_Appearance
        Me.lblKyokuShitei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyokuShitei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyokuShitei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyokuShitei.JustifyPaddingLeft = 10
        Me.lblKyokuShitei.JustifyPaddingRight = 10
        Me.lblKyokuShitei.Location = New System.Drawing.Point(271, 89)
        Me.lblKyokuShitei.Name = "lblKyokuShitei"
        Me.lblKyokuShitei.Size = New System.Drawing.Size(77, 18)
        Me.lblKyokuShitei.TabIndex = 1234
        Me.lblKyokuShitei.Text = "局指定"
        '
        'lblChoShitei
        '
        lblChoShitei_Appearance.BorderColor = System.Drawing.Color.Black
        lblChoShitei_Appearance.TextHAlignAsString = "Center"
        lblChoShitei_Appearance.TextVAlignAsString = "Middle"
        Me.lblChoShitei.Appearance = lblChoShitei_Appearance
        Me.lblChoShitei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoShitei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChoShitei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoShitei.JustifyPaddingLeft = 10
        Me.lblChoShitei.JustifyPaddingRight = 10
        Me.lblChoShitei.Location = New System.Drawing.Point(212, 89)
        Me.lblChoShitei.Name = "lblChoShitei"
        Me.lblChoShitei.Size = New System.Drawing.Size(60, 18)
        Me.lblChoShitei.TabIndex = 1233
        Me.lblChoShitei.Text = "庁指定"
        '
        'lblShido
        '
        lblShido_Appearance.BorderColor = System.Drawing.Color.Black
        lblShido_Appearance.TextHAlignAsString = "Center"
        lblShido_Appearance.TextVAlignAsString = "Middle"
        Me.lblShido.Appearance = lblShido_Appearance
        Me.lblShido.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShido.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShido.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShido.JustifyPaddingLeft = 10
        Me.lblShido.JustifyPaddingRight = 10
        Me.lblShido.Location = New System.Drawing.Point(153, 89)
        Me.lblShido.Name = "lblShido"
        Me.lblShido.Size = New System.Drawing.Size(60, 18)
        Me.lblShido.TabIndex = 1232
        Me.lblShido.Text = "指導等"
        '
        'JalnorexLabel14
        '
        JalnorexLabel14_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel14_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel14_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel14.Appearance = JalnorexLabel14_Appearance
        Me.JalnorexLabel14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel14.JustifyPaddingLeft = 10
        Me.JalnorexLabel14.JustifyPaddingRight = 10
        Me.JalnorexLabel14.Location = New System.Drawing.Point(153, 60)
        Me.JalnorexLabel14.Name = "JalnorexLabel14"
        Me.JalnorexLabel14.Size = New System.Drawing.Size(195, 30)
        Me.JalnorexLabel14.TabIndex = 1231
        Me.JalnorexLabel14.Text = " 平成　 　年  　月  　日"
        '
        'JalnorexLabel8
        '
        JalnorexLabel8_Appearance.BorderColor = System.Drawing.Color.Black
        JalnorexLabel8_Appearance.TextHAlignAsString = "Center"
        JalnorexLabel8_Appearance.TextVAlignAsString = "Middle"
        Me.JalnorexLabel8.Appearance = JalnorexLabel8_Appearance
        Me.JalnorexLabel8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel8.JustifyPaddingLeft = 10
        Me.JalnorexLabel8.JustifyPaddingRight = 10
        Me.JalnorexLabel8.Location = New System.Drawing.Point(153, 2)
        Me.JalnorexLabel8.Name = "JalnorexLabel8"
        Me.JalnorexLabel8.Size = New System.Drawing.Size(195, 30)
        Me.JalnorexLabel8.TabIndex = 1229
        '
        'lblShinkokuKbn
        '
        lblShinkokuKbn_Appearance.BorderColor = System.Drawing.Color.Black
        lblShinkokuKbn_Appearance.TextHAlignAsString = "Center"
        lblShinkokuKbn_Appearance.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn.Appearance = lblShinkokuKbn_Appearance
        Me.lblShinkokuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKbn.JustifyPaddingLeft = 10
        Me.lblShinkokuKbn.JustifyPaddingRight = 10
        Me.lblShinkokuKbn.Location = New System.Drawing.Point(24, 89)
        Me.lblShinkokuKbn.Name = "lblShinkokuKbn"
        Me.lblShinkokuKbn.Size = New System.Drawing.Size(130, 18)
        Me.lblShinkokuKbn.TabIndex = 1228
        Me.lblShinkokuKbn.Text = "申   告   区   分"
        '
        'lblShinkokuDate
        '
        lblShinkokuDate_Appearance.BorderColor = System.Drawing.Color.Black
        lblShinkokuDate_Appearance.TextHAlignAsString = "Center"
        lblShinkokuDate_Appearance.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate.Appearance = lblShinkokuDate_Appearance
        Me.lblShinkokuDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDate.JustifyPaddingLeft = 10
        Me.lblShinkokuDate.JustifyPaddingRight = 10
        Me.lblShinkokuDate.Location = New System.Drawing.Point(24, 60)
        Me.lblShinkokuDate.Name = "lblShinkokuDate"
        Me.lblShinkokuDate.Size = New System.Drawing.Size(130, 30)
        Me.lblShinkokuDate.TabIndex = 1227
        Me.lblShinkokuDate.Text = "申 告 年 月 日"
        '
        'txtYohi
        '
        Me.txtYohi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtYohi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtYohi.Location = New System.Drawing.Point(86, 34)
        Me.txtYohi.MaxLength = 1
        Me.txtYohi.Name = "txtYohi"
        Me.txtYohi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYohi.Size = New System.Drawing.Size(24, 24)
        Me.txtYohi.TabIndex = 1
        Me.txtYohi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtYohi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShokan
        '
        Me.txtShokan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShokan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShokan.Location = New System.Drawing.Point(41, 34)
        Me.txtShokan.MaxLength = 2
        Me.txtShokan.Name = "txtShokan"
        Me.txtShokan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokan.Size = New System.Drawing.Size(24, 24)
        Me.txtShokan.TabIndex = 0
        Me.txtShokan.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShokan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSeiriCode
        '
        lblSeiriCode_Appearance.BorderColor = System.Drawing.Color.Black
        lblSeiriCode_Appearance.TextHAlignAsString = "Center"
        lblSeiriCode_Appearance.TextVAlignAsString = "Middle"
        Me.lblSeiriCode.Appearance = lblSeiriCode_Appearance
        Me.lblSeiriCode.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeiriCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriCode.Location = New System.Drawing.Point(114, 31)
        Me.lblSeiriCode.Name = "lblSeiriCode"
        Me.lblSeiriCode.Size = New System.Drawing.Size(40, 30)
        Me.lblSeiriCode.TabIndex = 1224
        Me.lblSeiriCode.Text = "整 理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番 号"
        '
        'lblYohi
        '
        lblYohi_Appearance.BorderColor = System.Drawing.Color.Black
        lblYohi_Appearance.TextHAlignAsString = "Center"
        lblYohi_Appearance.TextVAlignAsString = "Middle"
        Me.lblYohi.Appearance = lblYohi_Appearance
        Me.lblYohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYohi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYohi.Location = New System.Drawing.Point(69, 31)
        Me.lblYohi.Name = "lblYohi"
        Me.lblYohi.Size = New System.Drawing.Size(14, 30)
        Me.lblYohi.TabIndex = 1223
        Me.lblYohi.Text = "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "否"
        '
        'lblShokan
        '
        lblShokan_Appearance.BorderColor = System.Drawing.Color.Black
        lblShokan_Appearance.TextHAlignAsString = "Center"
        lblShokan_Appearance.TextVAlignAsString = "Middle"
        Me.lblShokan.Appearance = lblShokan_Appearance
        Me.lblShokan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShokan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShokan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokan.Location = New System.Drawing.Point(24, 31)
        Me.lblShokan.Name = "lblShokan"
        Me.lblShokan.Size = New System.Drawing.Size(14, 30)
        Me.lblShokan.TabIndex = 1222
        Me.lblShokan.Text = "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管"
        '
        'lblIchirenCode
        '
        lblIchirenCode_Appearance.BorderColor = System.Drawing.Color.Black
        lblIchirenCode_Appearance.TextHAlignAsString = "Center"
        lblIchirenCode_Appearance.TextVAlignAsString = "Middle"
        Me.lblIchirenCode.Appearance = lblIchirenCode_Appearance
        Me.lblIchirenCode.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIchirenCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIchirenCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIchirenCode.JustifyPaddingLeft = 10
        Me.lblIchirenCode.JustifyPaddingRight = 10
        Me.lblIchirenCode.Location = New System.Drawing.Point(24, 2)
        Me.lblIchirenCode.Name = "lblIchirenCode"
        Me.lblIchirenCode.Size = New System.Drawing.Size(130, 30)
        Me.lblIchirenCode.TabIndex = 1221
        Me.lblIchirenCode.Text = "一　連　番　号"
        '
        'lblZeimushoShoriran
        '
        lblZeimushoShoriran_Appearance.BorderColor = System.Drawing.Color.Black
        lblZeimushoShoriran_Appearance.TextHAlignAsString = "Center"
        lblZeimushoShoriran_Appearance.TextVAlignAsString = "Middle"
        Me.lblZeimushoShoriran.Appearance = lblZeimushoShoriran_Appearance
        Me.lblZeimushoShoriran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoShoriran.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoShoriran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoShoriran.Location = New System.Drawing.Point(2, 2)
        Me.lblZeimushoShoriran.Name = "lblZeimushoShoriran"
        Me.lblZeimushoShoriran.Size = New System.Drawing.Size(23, 248)
        Me.lblZeimushoShoriran.TabIndex = 1220
        Me.lblZeimushoShoriran.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(350, 252)
        Me.JalnorexLine61.TabIndex = 1258
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexPanel5
        '
        Me.JalnorexPanel5.Controls.Add(Me.txtRangaiUpper2)
        Me.JalnorexPanel5.Controls.Add(Me.lblRangaiUpper2)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine51)
        Me.JalnorexPanel5.Controls.Add(Me.txtRangaiUpper1)
        Me.JalnorexPanel5.Controls.Add(Me.lblRangaiUpper1)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine52)
        Me.JalnorexPanel5.Controls.Add(Me.JalnorexLine53)
        Me.JalnorexPanel5.Location = New System.Drawing.Point(8, 8)
        Me.JalnorexPanel5.Name = "JalnorexPanel5"
        Me.JalnorexPanel5.Size = New System.Drawing.Size(568, 56)
        Me.JalnorexPanel5.TabIndex = 1
        '
        'txtRangaiUpper2
        '
        Me.txtRangaiUpper2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUpper2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUpper2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUpper2.Location = New System.Drawing.Point(196, 30)
        Me.txtRangaiUpper2.MaxLength = 44
        Me.txtRangaiUpper2.Name = "txtRangaiUpper2"
        Me.txtRangaiUpper2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUpper2.Size = New System.Drawing.Size(365, 21)
        Me.txtRangaiUpper2.TabIndex = 1
        '
        'lblRangaiUpper2
        '
        lblRangaiUpper2_Appearance.BorderColor = System.Drawing.Color.Black
        lblRangaiUpper2_Appearance.TextHAlignAsString = "Center"
        lblRangaiUpper2_Appearance.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper2.Appearance = lblRangaiUpper2_Appearance
        Me.lblRangaiUpper2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiUpper2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiUpper2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiUpper2.JustifyPaddingLeft = 10
        Me.lblRangaiUpper2.JustifyPaddingRight = 10
        Me.lblRangaiUpper2.Location = New System.Drawing.Point(5, 28)
        Me.lblRangaiUpper2.Name = "lblRangaiUpper2"
        Me.lblRangaiUpper2.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiUpper2.TabIndex = 1244
        Me.lblRangaiUpper2.Text = "欄外上下段"
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine51.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine51.TabIndex = 3
        Me.JalnorexLine51.TabStop = False
        '
        'txtRangaiUpper1
        '
        Me.txtRangaiUpper1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUpper1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUpper1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUpper1.Location = New System.Drawing.Point(99, 6)
        Me.txtRangaiUpper1.MaxLength = 56
        Me.txtRangaiUpper1.Name = "txtRangaiUpper1"
        Me.txtRangaiUpper1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUpper1.Size = New System.Drawing.Size(461, 21)
        Me.txtRangaiUpper1.TabIndex = 0
        '
        'lblRangaiUpper1
        '
        lblRangaiUpper1_Appearance.BorderColor = System.Drawing.Color.Black
        lblRangaiUpper1_Appearance.TextHAlignAsString = "Center"
        lblRangaiUpper1_Appearance.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper1.Appearance = lblRangaiUpper1_Appearance
        Me.lblRangaiUpper1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiUpper1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiUpper1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiUpper1.JustifyPaddingLeft = 10
        Me.lblRangaiUpper1.JustifyPaddingRight = 10
        Me.lblRangaiUpper1.Location = New System.Drawing.Point(5, 4)
        Me.lblRangaiUpper1.Name = "lblRangaiUpper1"
        Me.lblRangaiUpper1.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiUpper1.TabIndex = 0
        Me.lblRangaiUpper1.Text = "欄外上上段"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine52.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine52.TabIndex = 1
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(563, 53)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexPanel6
        '
        Me.JalnorexPanel6.Controls.Add(Me.txtRangaiLower2)
        Me.JalnorexPanel6.Controls.Add(Me.lblRangaiLower2)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLine50)
        Me.JalnorexPanel6.Controls.Add(Me.txtRangaiLower1)
    End Sub

End Class
