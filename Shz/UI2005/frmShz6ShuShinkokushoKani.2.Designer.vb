Option Explicit On

Imports GrapeCity.Win.BaseGrid

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Drawing
Imports System.Windows
Imports System.Windows.Forms

Partial Public Class frmShz6ShuShinkokushoKani
    Inherits frmShz8PerTreePageBase

	<DebuggerStepThrough()> _
	Private Sub InitializeComponentPart2()

        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKbn31
        '
        Me.lblKbn31.Location = New System.Drawing.Point(314, 197)
        Me.lblKbn31.Name = "lblKbn31"
        Me.lblKbn31.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn31.TabIndex = 1256
        Me.lblKbn31.Text = "区分3"
        '
        'lblKbn22
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKbn22.Appearance = Appearance19
        Me.lblKbn22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn22.JustifyPaddingLeft = 10
        Me.lblKbn22.JustifyPaddingRight = 10
        Me.lblKbn22.Location = New System.Drawing.Point(281, 214)
        Me.lblKbn22.Name = "lblKbn22"
        Me.lblKbn22.Size = New System.Drawing.Size(34, 36)
        Me.lblKbn22.TabIndex = 1255
        '
        'lblKbn21
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKbn21.Appearance = Appearance20
        Me.lblKbn21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn21.JustifyPaddingLeft = 10
        Me.lblKbn21.JustifyPaddingRight = 10
        Me.lblKbn21.Location = New System.Drawing.Point(281, 197)
        Me.lblKbn21.Name = "lblKbn21"
        Me.lblKbn21.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn21.TabIndex = 1254
        Me.lblKbn21.Text = "区分2"
        '
        'lblKbn12
        '
        Appearance34.BorderColor = System.Drawing.Color.Black
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKbn12.Appearance = Appearance34
        Me.lblKbn12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn12.JustifyPaddingLeft = 10
        Me.lblKbn12.JustifyPaddingRight = 10
        Me.lblKbn12.Location = New System.Drawing.Point(249, 214)
        Me.lblKbn12.Name = "lblKbn12"
        Me.lblKbn12.Size = New System.Drawing.Size(34, 36)
        Me.lblKbn12.TabIndex = 1253
        '
        'lblKbn11
        '
        Appearance35.BorderColor = System.Drawing.Color.Black
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKbn11.Appearance = Appearance35
        Me.lblKbn11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn11.JustifyPaddingLeft = 10
        Me.lblKbn11.JustifyPaddingRight = 10
        Me.lblKbn11.Location = New System.Drawing.Point(249, 197)
        Me.lblKbn11.Name = "lblKbn11"
        Me.lblKbn11.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn11.TabIndex = 1252
        Me.lblKbn11.Text = "区分1"
        '
        'lblSodan2
        '
        Appearance42.BorderColor = System.Drawing.Color.Black
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblSodan2.Appearance = Appearance42
        Me.lblSodan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSodan2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSodan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSodan2.JustifyPaddingLeft = 10
        Me.lblSodan2.JustifyPaddingRight = 10
        Me.lblSodan2.Location = New System.Drawing.Point(216, 214)
        Me.lblSodan2.Name = "lblSodan2"
        Me.lblSodan2.Size = New System.Drawing.Size(34, 36)
        Me.lblSodan2.TabIndex = 1251
        '
        'lblSodan1
        '
        Appearance43.BorderColor = System.Drawing.Color.Black
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblSodan1.Appearance = Appearance43
        Me.lblSodan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSodan1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSodan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSodan1.JustifyPaddingLeft = 10
        Me.lblSodan1.JustifyPaddingRight = 10
        Me.lblSodan1.Location = New System.Drawing.Point(216, 197)
        Me.lblSodan1.Name = "lblSodan1"
        Me.lblSodan1.Size = New System.Drawing.Size(34, 18)
        Me.lblSodan1.TabIndex = 1250
        Me.lblSodan1.Text = "相談"
        '
        'lblShidoDate2
        '
        Appearance47.BorderColor = System.Drawing.Color.Black
        Appearance47.TextHAlignAsString = "Left"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblShidoDate2.Appearance = Appearance47
        Me.lblShidoDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShidoDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShidoDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidoDate2.JustifyPaddingLeft = 10
        Me.lblShidoDate2.JustifyPaddingRight = 10
        Me.lblShidoDate2.Location = New System.Drawing.Point(24, 214)
        Me.lblShidoDate2.Name = "lblShidoDate2"
        Me.lblShidoDate2.Size = New System.Drawing.Size(193, 36)
        Me.lblShidoDate2.TabIndex = 1249
        Me.lblShidoDate2.Text = "平成                "
        '
        'lblShidoDate1
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblShidoDate1.Appearance = Appearance13
        Me.lblShidoDate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShidoDate1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShidoDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidoDate1.JustifyPaddingLeft = 10
        Me.lblShidoDate1.JustifyPaddingRight = 10
        Me.lblShidoDate1.Location = New System.Drawing.Point(24, 197)
        Me.lblShidoDate1.Name = "lblShidoDate1"
        Me.lblShidoDate1.Size = New System.Drawing.Size(193, 18)
        Me.lblShidoDate1.TabIndex = 1245
        Me.lblShidoDate1.Text = "指   導   年   月    日"
        '
        'lblShoryakuDate2
        '
        Appearance39.BorderColor = System.Drawing.Color.Black
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblShoryakuDate2.Appearance = Appearance39
        Me.lblShoryakuDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShoryakuDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShoryakuDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoryakuDate2.JustifyPaddingLeft = 10
        Me.lblShoryakuDate2.JustifyPaddingRight = 10
        Me.lblShoryakuDate2.Location = New System.Drawing.Point(212, 152)
        Me.lblShoryakuDate2.Name = "lblShoryakuDate2"
        Me.lblShoryakuDate2.Size = New System.Drawing.Size(136, 46)
        Me.lblShoryakuDate2.TabIndex = 1244
        Me.lblShoryakuDate2.Text = "    年　 月 　日"
        '
        'lblKakunin2
        '
        Appearance40.BorderColor = System.Drawing.Color.Black
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKakunin2.Appearance = Appearance40
        Me.lblKakunin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin2.JustifyPaddingLeft = 10
        Me.lblKakunin2.JustifyPaddingRight = 10
        Me.lblKakunin2.Location = New System.Drawing.Point(153, 152)
        Me.lblKakunin2.Name = "lblKakunin2"
        Me.lblKakunin2.Size = New System.Drawing.Size(60, 46)
        Me.lblKakunin2.TabIndex = 1243
        '
        'lblTsushinHidukeran2
        '
        Appearance41.BorderColor = System.Drawing.Color.Black
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran2.Appearance = Appearance41
        Me.lblTsushinHidukeran2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran2.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran2.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran2.Location = New System.Drawing.Point(24, 152)
        Me.lblTsushinHidukeran2.Name = "lblTsushinHidukeran2"
        Me.lblTsushinHidukeran2.Size = New System.Drawing.Size(130, 46)
        Me.lblTsushinHidukeran2.TabIndex = 1242
        Me.lblTsushinHidukeran2.Text = "   年　 月 　日"
        '
        'lblShoryakuDate1
        '
        Appearance48.BorderColor = System.Drawing.Color.Black
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblShoryakuDate1.Appearance = Appearance48
        Me.lblShoryakuDate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShoryakuDate1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShoryakuDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoryakuDate1.JustifyPaddingLeft = 10
        Me.lblShoryakuDate1.JustifyPaddingRight = 10
        Me.lblShoryakuDate1.Location = New System.Drawing.Point(212, 135)
        Me.lblShoryakuDate1.Name = "lblShoryakuDate1"
        Me.lblShoryakuDate1.Size = New System.Drawing.Size(136, 18)
        Me.lblShoryakuDate1.TabIndex = 1241
        Me.lblShoryakuDate1.Text = "省  略  年  月  日"
        '
        'lblKakunin1
        '
        Appearance58.BorderColor = System.Drawing.Color.Black
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKakunin1.Appearance = Appearance58
        Me.lblKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin1.JustifyPaddingLeft = 10
        Me.lblKakunin1.JustifyPaddingRight = 10
        Me.lblKakunin1.Location = New System.Drawing.Point(153, 135)
        Me.lblKakunin1.Name = "lblKakunin1"
        Me.lblKakunin1.Size = New System.Drawing.Size(60, 18)
        Me.lblKakunin1.TabIndex = 1240
        Me.lblKakunin1.Text = "確認印"
        '
        'lblTsushinHidukeran1
        '
        Appearance59.BorderColor = System.Drawing.Color.Black
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran1.Appearance = Appearance59
        Me.lblTsushinHidukeran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran1.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran1.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran1.Location = New System.Drawing.Point(24, 135)
        Me.lblTsushinHidukeran1.Name = "lblTsushinHidukeran1"
        Me.lblTsushinHidukeran1.Size = New System.Drawing.Size(130, 18)
        Me.lblTsushinHidukeran1.TabIndex = 1239
        Me.lblTsushinHidukeran1.Text = "通  信  日  付  印"
        '
        'lblKyokuShitei2
        '
        Appearance69.BorderColor = System.Drawing.Color.Black
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei2.Appearance = Appearance69
        Me.lblKyokuShitei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyokuShitei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyokuShitei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyokuShitei2.JustifyPaddingLeft = 10
        Me.lblKyokuShitei2.JustifyPaddingRight = 10
        Me.lblKyokuShitei2.Location = New System.Drawing.Point(271, 106)
        Me.lblKyokuShitei2.Name = "lblKyokuShitei2"
        Me.lblKyokuShitei2.Size = New System.Drawing.Size(77, 30)
        Me.lblKyokuShitei2.TabIndex = 1238
        '
        'lblChoShitei2
        '
        Appearance70.BorderColor = System.Drawing.Color.Black
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblChoShitei2.Appearance = Appearance70
        Me.lblChoShitei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoShitei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChoShitei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoShitei2.JustifyPaddingLeft = 10
        Me.lblChoShitei2.JustifyPaddingRight = 10
        Me.lblChoShitei2.Location = New System.Drawing.Point(212, 106)
        Me.lblChoShitei2.Name = "lblChoShitei2"
        Me.lblChoShitei2.Size = New System.Drawing.Size(60, 30)
        Me.lblChoShitei2.TabIndex = 1237
        '
        'lblShido2
        '
        Appearance71.BorderColor = System.Drawing.Color.Black
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblShido2.Appearance = Appearance71
        Me.lblShido2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShido2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShido2.JustifyPaddingLeft = 10
        Me.lblShido2.JustifyPaddingRight = 10
        Me.lblShido2.Location = New System.Drawing.Point(153, 106)
        Me.lblShido2.Name = "lblShido2"
        Me.lblShido2.Size = New System.Drawing.Size(60, 30)
        Me.lblShido2.TabIndex = 1236
        '
        'lblShinkokuKbn2
        '
        Appearance72.BorderColor = System.Drawing.Color.Black
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn2.Appearance = Appearance72
        Me.lblShinkokuKbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuKbn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKbn2.JustifyPaddingLeft = 10
        Me.lblShinkokuKbn2.JustifyPaddingRight = 10
        Me.lblShinkokuKbn2.Location = New System.Drawing.Point(24, 106)
        Me.lblShinkokuKbn2.Name = "lblShinkokuKbn2"
        Me.lblShinkokuKbn2.Size = New System.Drawing.Size(130, 30)
        Me.lblShinkokuKbn2.TabIndex = 1235
        '
        'lblKyokuShitei1
        '
        Appearance73.BorderColor = System.Drawing.Color.Black
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei1.Appearance = Appearance73
        Me.lblKyokuShitei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyokuShitei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyokuShitei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyokuShitei1.JustifyPaddingLeft = 10
        Me.lblKyokuShitei1.JustifyPaddingRight = 10
        Me.lblKyokuShitei1.Location = New System.Drawing.Point(271, 89)
        Me.lblKyokuShitei1.Name = "lblKyokuShitei1"
        Me.lblKyokuShitei1.Size = New System.Drawing.Size(77, 18)
        Me.lblKyokuShitei1.TabIndex = 1234
        Me.lblKyokuShitei1.Text = "局指定"
        '
        'lblChoShitei1
        '
        Appearance74.BorderColor = System.Drawing.Color.Black
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblChoShitei1.Appearance = Appearance74
        Me.lblChoShitei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoShitei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChoShitei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoShitei1.JustifyPaddingLeft = 10
        Me.lblChoShitei1.JustifyPaddingRight = 10
        Me.lblChoShitei1.Location = New System.Drawing.Point(212, 89)
        Me.lblChoShitei1.Name = "lblChoShitei1"
        Me.lblChoShitei1.Size = New System.Drawing.Size(60, 18)
        Me.lblChoShitei1.TabIndex = 1233
        Me.lblChoShitei1.Text = "庁指定"
        '
        'lblShido1
        '
        Appearance75.BorderColor = System.Drawing.Color.Black
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblShido1.Appearance = Appearance75
        Me.lblShido1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShido1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShido1.JustifyPaddingLeft = 10
        Me.lblShido1.JustifyPaddingRight = 10
        Me.lblShido1.Location = New System.Drawing.Point(153, 89)
        Me.lblShido1.Name = "lblShido1"
        Me.lblShido1.Size = New System.Drawing.Size(60, 18)
        Me.lblShido1.TabIndex = 1232
        Me.lblShido1.Text = "指導等"
        '
        'lblShinkokuDate2
        '
        Appearance76.BorderColor = System.Drawing.Color.Black
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate2.Appearance = Appearance76
        Me.lblShinkokuDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDate2.JustifyPaddingLeft = 10
        Me.lblShinkokuDate2.JustifyPaddingRight = 10
        Me.lblShinkokuDate2.Location = New System.Drawing.Point(153, 60)
        Me.lblShinkokuDate2.Name = "lblShinkokuDate2"
        Me.lblShinkokuDate2.Size = New System.Drawing.Size(195, 30)
        Me.lblShinkokuDate2.TabIndex = 1231
        Me.lblShinkokuDate2.Text = " 平成　 　年  　月  　日"
        '
        'lblIchirenCode2
        '
        Appearance77.BorderColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblIchirenCode2.Appearance = Appearance77
        Me.lblIchirenCode2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIchirenCode2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIchirenCode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIchirenCode2.JustifyPaddingLeft = 10
        Me.lblIchirenCode2.JustifyPaddingRight = 10
        Me.lblIchirenCode2.Location = New System.Drawing.Point(153, 2)
        Me.lblIchirenCode2.Name = "lblIchirenCode2"
        Me.lblIchirenCode2.Size = New System.Drawing.Size(195, 30)
        Me.lblIchirenCode2.TabIndex = 1229
        '
        'lblShinkokuKbn1
        '
        Appearance78.BorderColor = System.Drawing.Color.Black
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn1.Appearance = Appearance78
        Me.lblShinkokuKbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuKbn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKbn1.JustifyPaddingLeft = 10
        Me.lblShinkokuKbn1.JustifyPaddingRight = 10
        Me.lblShinkokuKbn1.Location = New System.Drawing.Point(24, 89)
        Me.lblShinkokuKbn1.Name = "lblShinkokuKbn1"
        Me.lblShinkokuKbn1.Size = New System.Drawing.Size(130, 18)
        Me.lblShinkokuKbn1.TabIndex = 1228
        Me.lblShinkokuKbn1.Text = "申   告   区   分"
        '
        'lblShinkokuDate1
        '
        Appearance79.BorderColor = System.Drawing.Color.Black
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate1.Appearance = Appearance79
        Me.lblShinkokuDate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuDate1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDate1.JustifyPaddingLeft = 10
        Me.lblShinkokuDate1.JustifyPaddingRight = 10
        Me.lblShinkokuDate1.Location = New System.Drawing.Point(24, 60)
        Me.lblShinkokuDate1.Name = "lblShinkokuDate1"
        Me.lblShinkokuDate1.Size = New System.Drawing.Size(130, 30)
        Me.lblShinkokuDate1.TabIndex = 1227
        Me.lblShinkokuDate1.Text = "申 告 年 月 日"
        '
        'txtYohi
        '
        Me.txtYohi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtYohi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtYohi.Location = New System.Drawing.Point(87, 34)
        Me.txtYohi.MaxLength = 1
        Me.txtYohi.Name = "txtYohi"
        Me.txtYohi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYohi.Size = New System.Drawing.Size(24, 24)
        Me.txtYohi.TabIndex = 1
        Me.txtYohi.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtYohi.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtShokan
        '
        Me.txtShokan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShokan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShokan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShokan.Location = New System.Drawing.Point(42, 34)
        Me.txtShokan.MaxLength = 2
        Me.txtShokan.Name = "txtShokan"
        Me.txtShokan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShokan.Size = New System.Drawing.Size(24, 24)
        Me.txtShokan.TabIndex = 0
        Me.txtShokan.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShokan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblSeiriCode1
        '
        Appearance84.BorderColor = System.Drawing.Color.Black
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblSeiriCode1.Appearance = Appearance84
        Me.lblSeiriCode1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriCode1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeiriCode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriCode1.Location = New System.Drawing.Point(114, 31)
        Me.lblSeiriCode1.Name = "lblSeiriCode1"
        Me.lblSeiriCode1.Size = New System.Drawing.Size(40, 30)
        Me.lblSeiriCode1.TabIndex = 1224
        Me.lblSeiriCode1.Text = "整 理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番 号"
        '
        'lblYohi
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblYohi.Appearance = Appearance85
        Me.lblYohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYohi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYohi.Location = New System.Drawing.Point(69, 31)
        Me.lblYohi.Name = "lblYohi"
        Me.lblYohi.Size = New System.Drawing.Size(15, 30)
        Me.lblYohi.TabIndex = 1223
        Me.lblYohi.Text = "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "否"
        '
        'lblShokan
        '
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblShokan.Appearance = Appearance86
        Me.lblShokan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShokan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShokan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokan.Location = New System.Drawing.Point(24, 31)
        Me.lblShokan.Name = "lblShokan"
        Me.lblShokan.Size = New System.Drawing.Size(15, 30)
        Me.lblShokan.TabIndex = 1222
        Me.lblShokan.Text = "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管"
        '
        'lblIchirenCode1
        '
        Appearance87.BorderColor = System.Drawing.Color.Black
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblIchirenCode1.Appearance = Appearance87
        Me.lblIchirenCode1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIchirenCode1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIchirenCode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIchirenCode1.JustifyPaddingLeft = 10
        Me.lblIchirenCode1.JustifyPaddingRight = 10
        Me.lblIchirenCode1.Location = New System.Drawing.Point(24, 2)
        Me.lblIchirenCode1.Name = "lblIchirenCode1"
        Me.lblIchirenCode1.Size = New System.Drawing.Size(130, 30)
        Me.lblIchirenCode1.TabIndex = 1221
        Me.lblIchirenCode1.Text = "一　連　番　号"
        '
        'lblZeimushoShoriran
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblZeimushoShoriran.Appearance = Appearance88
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
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MultipleSide
        Me.JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(350, 252)
        Me.JalnorexLine61.TabIndex = 1258
        Me.JalnorexLine61.TabStop = False
        '
        'pnlRangaiUpper
        '
        Me.pnlRangaiUpper.Controls.Add(Me.txtRangaiUpper2)
        Me.pnlRangaiUpper.Controls.Add(Me.lblRangaiUpper2)
        Me.pnlRangaiUpper.Controls.Add(Me.JalnorexLine51)
        Me.pnlRangaiUpper.Controls.Add(Me.txtRangaiUpper1)
        Me.pnlRangaiUpper.Controls.Add(Me.lblRangaiUpper1)
        Me.pnlRangaiUpper.Controls.Add(Me.JalnorexLine52)
        Me.pnlRangaiUpper.Controls.Add(Me.JalnorexLine53)
        Me.pnlRangaiUpper.Location = New System.Drawing.Point(8, 8)
        Me.pnlRangaiUpper.Name = "pnlRangaiUpper"
        Me.pnlRangaiUpper.Size = New System.Drawing.Size(568, 56)
        Me.pnlRangaiUpper.TabIndex = 1
        '
        'txtRangaiUpper2
        '
        Me.txtRangaiUpper2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUpper2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUpper2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUpper2.Location = New System.Drawing.Point(196, 30)
        Me.txtRangaiUpper2.MaxLength = 44
        Me.txtRangaiUpper2.Name = "txtRangaiUpper2"
        Me.txtRangaiUpper2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRangaiUpper2.Size = New System.Drawing.Size(365, 21)
        Me.txtRangaiUpper2.TabIndex = 1
        '
        'lblRangaiUpper2
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper2.Appearance = Appearance89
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
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MultipleSide
        Me.JalnorexLine51.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine51.TabIndex = 3
        Me.JalnorexLine51.TabStop = False
        '
        'txtRangaiUpper1
        '
        Me.txtRangaiUpper1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUpper1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUpper1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUpper1.Location = New System.Drawing.Point(99, 6)
        Me.txtRangaiUpper1.MaxLength = 56
        Me.txtRangaiUpper1.Name = "txtRangaiUpper1"
        Me.txtRangaiUpper1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    End Sub

End Class
