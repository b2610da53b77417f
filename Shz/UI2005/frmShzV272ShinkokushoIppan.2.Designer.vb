Partial Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'pnlZeimushoShoriran
        '
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn32)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn31)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblZeimushoShoriran)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine47)
        Me.pnlZeimushoShoriran.Location = New System.Drawing.Point(471, 83)
        Me.pnlZeimushoShoriran.Name = "pnlZeimushoShoriran"
        Me.pnlZeimushoShoriran.Size = New System.Drawing.Size(352, 254)
        Me.pnlZeimushoShoriran.TabIndex = 4
        '
        'lblMimotoKakunin12
        '
        Appearance33.BorderColor = System.Drawing.Color.Black
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin12.Appearance = Appearance33
        Me.lblMimotoKakunin12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin12.JustifyFull = True
        Me.lblMimotoKakunin12.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin12.JustifyPaddingRight = 5
        Me.lblMimotoKakunin12.Location = New System.Drawing.Point(307, 152)
        Me.lblMimotoKakunin12.Name = "lblMimotoKakunin12"
        Me.lblMimotoKakunin12.Size = New System.Drawing.Size(39, 15)
        Me.lblMimotoKakunin12.TabIndex = 1441
        Me.lblMimotoKakunin12.Text = "確認"
        '
        'lblMimotoKakunin11
        '
        Appearance34.BorderColor = System.Drawing.Color.Black
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin11.Appearance = Appearance34
        Me.lblMimotoKakunin11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin11.JustifyFull = True
        Me.lblMimotoKakunin11.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin11.JustifyPaddingRight = 5
        Me.lblMimotoKakunin11.Location = New System.Drawing.Point(307, 137)
        Me.lblMimotoKakunin11.Name = "lblMimotoKakunin11"
        Me.lblMimotoKakunin11.Size = New System.Drawing.Size(38, 15)
        Me.lblMimotoKakunin11.TabIndex = 1440
        Me.lblMimotoKakunin11.Text = "身元"
        '
        'lblKakuninShiyorui12
        '
        Appearance35.BorderColor = System.Drawing.Color.Black
        Appearance35.TextHAlignAsString = "Left"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui12.Appearance = Appearance35
        Me.lblKakuninShiyorui12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui12.JustifyFull = True
        Me.lblKakuninShiyorui12.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui12.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui12.Location = New System.Drawing.Point(187, 160)
        Me.lblKakuninShiyorui12.Name = "lblKakuninShiyorui12"
        Me.lblKakuninShiyorui12.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui12.TabIndex = 1434
        Me.lblKakuninShiyorui12.Text = "通知カード・運転免許証"
        '
        'lblKakuninShiyorui13
        '
        Appearance36.BorderColor = System.Drawing.Color.Black
        Appearance36.TextHAlignAsString = "Left"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui13.Appearance = Appearance36
        Me.lblKakuninShiyorui13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui13.JustifyFull = True
        Me.lblKakuninShiyorui13.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui13.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui13.Location = New System.Drawing.Point(187, 179)
        Me.lblKakuninShiyorui13.Name = "lblKakuninShiyorui13"
        Me.lblKakuninShiyorui13.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui13.TabIndex = 1433
        Me.lblKakuninShiyorui13.Text = "その他（                                                                           " & _
            "　            　                   　　   　    　）"
        '
        'lblKakuninShiyorui11
        '
        Appearance37.BorderColor = System.Drawing.Color.Black
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui11.Appearance = Appearance37
        Me.lblKakuninShiyorui11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui11.JustifyFull = True
        Me.lblKakuninShiyorui11.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui11.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui11.Location = New System.Drawing.Point(187, 140)
        Me.lblKakuninShiyorui11.Name = "lblKakuninShiyorui11"
        Me.lblKakuninShiyorui11.Size = New System.Drawing.Size(97, 17)
        Me.lblKakuninShiyorui11.TabIndex = 1432
        Me.lblKakuninShiyorui11.Text = "個人番号カード"
        '
        'lblMimotoKakunin1
        '
        Appearance38.BorderColor = System.Drawing.Color.Black
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin1.Appearance = Appearance38
        Me.lblMimotoKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin1.Location = New System.Drawing.Point(305, 135)
        Me.lblMimotoKakunin1.Name = "lblMimotoKakunin1"
        Me.lblMimotoKakunin1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin1.Size = New System.Drawing.Size(43, 33)
        Me.lblMimotoKakunin1.TabIndex = 1428
        '
        'lblMimotoKakunin
        '
        Appearance39.BorderColor = System.Drawing.Color.Black
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin.Appearance = Appearance39
        Me.lblMimotoKakunin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin.Location = New System.Drawing.Point(305, 167)
        Me.lblMimotoKakunin.Name = "lblMimotoKakunin"
        Me.lblMimotoKakunin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin.Size = New System.Drawing.Size(43, 31)
        Me.lblMimotoKakunin.TabIndex = 1427
        '
        'lblKakuninShiyorui1
        '
        Appearance40.BorderColor = System.Drawing.Color.Black
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui1.Appearance = Appearance40
        Me.lblKakuninShiyorui1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuninShiyorui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui1.JustifyPaddingLeft = 10
        Me.lblKakuninShiyorui1.JustifyPaddingRight = 10
        Me.lblKakuninShiyorui1.Location = New System.Drawing.Point(165, 135)
        Me.lblKakuninShiyorui1.Name = "lblKakuninShiyorui1"
        Me.lblKakuninShiyorui1.Size = New System.Drawing.Size(21, 63)
        Me.lblKakuninShiyorui1.TabIndex = 1426
        Me.lblKakuninShiyorui1.Text = "確認書類"
        '
        'lblShoryakuDate2
        '
        Appearance41.BorderColor = System.Drawing.Color.Black
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblShoryakuDate2.Appearance = Appearance41
        Me.lblShoryakuDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShoryakuDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShoryakuDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoryakuDate2.JustifyPaddingLeft = 10
        Me.lblShoryakuDate2.JustifyPaddingRight = 10
        Me.lblShoryakuDate2.Location = New System.Drawing.Point(185, 135)
        Me.lblShoryakuDate2.Name = "lblShoryakuDate2"
        Me.lblShoryakuDate2.Size = New System.Drawing.Size(121, 63)
        Me.lblShoryakuDate2.TabIndex = 1425
        '
        'lblKakunin2
        '
        Appearance42.BorderColor = System.Drawing.Color.Black
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKakunin2.Appearance = Appearance42
        Me.lblKakunin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin2.JustifyPaddingLeft = 10
        Me.lblKakunin2.JustifyPaddingRight = 10
        Me.lblKakunin2.Location = New System.Drawing.Point(121, 152)
        Me.lblKakunin2.Name = "lblKakunin2"
        Me.lblKakunin2.Size = New System.Drawing.Size(45, 46)
        Me.lblKakunin2.TabIndex = 1424
        '
        'lblTsushinHidukeran2
        '
        Appearance43.BorderColor = System.Drawing.Color.Black
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Bottom"
        Me.lblTsushinHidukeran2.Appearance = Appearance43
        Me.lblTsushinHidukeran2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran2.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran2.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran2.Location = New System.Drawing.Point(24, 152)
        Me.lblTsushinHidukeran2.Name = "lblTsushinHidukeran2"
        Me.lblTsushinHidukeran2.Size = New System.Drawing.Size(98, 46)
        Me.lblTsushinHidukeran2.TabIndex = 1423
        '
        'lblKakunin1
        '
        Appearance44.BorderColor = System.Drawing.Color.Black
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKakunin1.Appearance = Appearance44
        Me.lblKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin1.JustifyPaddingLeft = 10
        Me.lblKakunin1.JustifyPaddingRight = 10
        Me.lblKakunin1.Location = New System.Drawing.Point(121, 135)
        Me.lblKakunin1.Name = "lblKakunin1"
        Me.lblKakunin1.Size = New System.Drawing.Size(45, 18)
        Me.lblKakunin1.TabIndex = 1422
        Me.lblKakunin1.Text = "確認印"
        '
        'lblTsushinHidukeran1
        '
        Appearance45.BorderColor = System.Drawing.Color.Black
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran1.Appearance = Appearance45
        Me.lblTsushinHidukeran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran1.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran1.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran1.Location = New System.Drawing.Point(24, 135)
        Me.lblTsushinHidukeran1.Name = "lblTsushinHidukeran1"
        Me.lblTsushinHidukeran1.Size = New System.Drawing.Size(98, 18)
        Me.lblTsushinHidukeran1.TabIndex = 1421
        Me.lblTsushinHidukeran1.Text = "通 信 日 付 印"
        '
        'txtSeiriCode
        '
        Me.txtSeiriCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtSeiriCode.Location = New System.Drawing.Point(169, 36)
        Me.txtSeiriCode.MaxLength = 8
        Me.txtSeiriCode.Name = "txtSeiriCode"
        Me.txtSeiriCode.ReadOnly = True
        Me.txtSeiriCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSeiriCode.Size = New System.Drawing.Size(70, 21)
        Me.txtSeiriCode.TabIndex = 2
        Me.txtSeiriCode.TabStop = False
        Me.txtSeiriCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSeiriCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSeiriCode2
        '
        Appearance46.BorderColor = System.Drawing.Color.Black
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblSeiriCode2.Appearance = Appearance46
        Me.lblSeiriCode2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriCode2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeiriCode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriCode2.JustifyPaddingLeft = 10
        Me.lblSeiriCode2.JustifyPaddingRight = 10
        Me.lblSeiriCode2.Location = New System.Drawing.Point(153, 31)
        Me.lblSeiriCode2.Name = "lblSeiriCode2"
        Me.lblSeiriCode2.Size = New System.Drawing.Size(195, 30)
        Me.lblSeiriCode2.TabIndex = 1260
        '
        'lblShinkokuDate2
        '
        Appearance47.BorderColor = System.Drawing.Color.Black
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate2.Appearance = Appearance47
        Me.lblShinkokuDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDate2.JustifyPaddingLeft = 10
        Me.lblShinkokuDate2.JustifyPaddingRight = 10
        Me.lblShinkokuDate2.Location = New System.Drawing.Point(153, 60)
        Me.lblShinkokuDate2.Name = "lblShinkokuDate2"
        Me.lblShinkokuDate2.Size = New System.Drawing.Size(195, 30)
        Me.lblShinkokuDate2.TabIndex = 1259
        '
        'lblKbn32
        '
        Appearance48.BorderColor = System.Drawing.Color.Black
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblKbn32.Appearance = Appearance48
        Me.lblKbn32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn32.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn32.JustifyPaddingLeft = 10
        Me.lblKbn32.JustifyPaddingRight = 10
        Me.lblKbn32.Location = New System.Drawing.Point(314, 214)
        Me.lblKbn32.Name = "lblKbn32"
        Me.lblKbn32.Size = New System.Drawing.Size(34, 36)
        Me.lblKbn32.TabIndex = 1257
        '
        'lblKbn31
        '
        Appearance31.BorderColor = System.Drawing.Color.Black
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKbn31.Appearance = Appearance31
        Me.lblKbn31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn31.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn31.JustifyPaddingLeft = 10
        Me.lblKbn31.JustifyPaddingRight = 10
        Me.lblKbn31.Location = New System.Drawing.Point(314, 197)
        Me.lblKbn31.Name = "lblKbn31"
        Me.lblKbn31.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn31.TabIndex = 1256
        Me.lblKbn31.Text = "区分3"
        '
        'lblKbn22
        '
        Appearance28.BorderColor = System.Drawing.Color.Black
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKbn22.Appearance = Appearance28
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
        Appearance29.BorderColor = System.Drawing.Color.Black
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKbn21.Appearance = Appearance29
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
        Appearance30.BorderColor = System.Drawing.Color.Black
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKbn12.Appearance = Appearance30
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
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKbn11.Appearance = Appearance25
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
        Appearance27.BorderColor = System.Drawing.Color.Black
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblSodan2.Appearance = Appearance27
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
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblSodan1.Appearance = Appearance26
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
        Appearance32.BorderColor = System.Drawing.Color.Black
        Appearance32.TextHAlignAsString = "Left"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblShidoDate2.Appearance = Appearance32
        Me.lblShidoDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShidoDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShidoDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidoDate2.JustifyPaddingLeft = 10
        Me.lblShidoDate2.JustifyPaddingRight = 10
        Me.lblShidoDate2.Location = New System.Drawing.Point(24, 214)
        Me.lblShidoDate2.Name = "lblShidoDate2"
        Me.lblShidoDate2.Size = New System.Drawing.Size(193, 36)
        Me.lblShidoDate2.TabIndex = 1249
        Me.lblShidoDate2.Text = "        "
        '
        'lblShidoDate1
        '
        Appearance49.BorderColor = System.Drawing.Color.Black
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblShidoDate1.Appearance = Appearance49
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
        'lblKyokuShitei2
        '
        Appearance50.BorderColor = System.Drawing.Color.Black
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei2.Appearance = Appearance50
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
        'lblShido2
        '
        Appearance51.BorderColor = System.Drawing.Color.Black
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblShido2.Appearance = Appearance51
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
        Appearance52.BorderColor = System.Drawing.Color.Black
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn2.Appearance = Appearance52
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
        Appearance53.BorderColor = System.Drawing.Color.Black
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei1.Appearance = Appearance53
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
        'lblChoShitei
        '
        Appearance54.BorderColor = System.Drawing.Color.Black
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblChoShitei.Appearance = Appearance54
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
        'lblShido1
        '
        Appearance55.BorderColor = System.Drawing.Color.Black
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblShido1.Appearance = Appearance55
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
        'lblIchirenCode2
        '
        Appearance56.BorderColor = System.Drawing.Color.Black
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblIchirenCode2.Appearance = Appearance56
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
        Appearance57.BorderColor = System.Drawing.Color.Black
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn1.Appearance = Appearance57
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
        Appearance58.BorderColor = System.Drawing.Color.Black
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate1.Appearance = Appearance58
        Me.lblShinkokuDate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuDate1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDate1.JustifyPaddingLeft = 10
        Me.lblShinkokuDate1.JustifyPaddingRight = 10
        Me.lblShinkokuDate1.Location = New System.Drawing.Point(24, 60)
        Me.lblShinkokuDate1.Name = "lblShinkokuDate1"
    End Sub

#End Region

End Class
