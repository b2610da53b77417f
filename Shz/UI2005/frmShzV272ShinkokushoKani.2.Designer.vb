Partial Public Class frmShzV272ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlZeimushoShoriran
        '
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtSeiriCode)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode2)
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
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate2)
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
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine61)
        Me.pnlZeimushoShoriran.Location = New System.Drawing.Point(471, 83)
        Me.pnlZeimushoShoriran.Name = "pnlZeimushoShoriran"
        Me.pnlZeimushoShoriran.Size = New System.Drawing.Size(352, 254)
        Me.pnlZeimushoShoriran.TabIndex = 5
        '
        'lblMimotoKakunin12
        '
        Appearance138.BorderColor = System.Drawing.Color.Black
        Appearance138.TextHAlignAsString = "Left"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin12.Appearance = Appearance138
        Me.lblMimotoKakunin12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin12.JustifyFull = True
        Me.lblMimotoKakunin12.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin12.JustifyPaddingRight = 5
        Me.lblMimotoKakunin12.Location = New System.Drawing.Point(307, 152)
        Me.lblMimotoKakunin12.Name = "lblMimotoKakunin12"
        Me.lblMimotoKakunin12.Size = New System.Drawing.Size(39, 15)
        Me.lblMimotoKakunin12.TabIndex = 1443
        Me.lblMimotoKakunin12.Text = "確認"
        '
        'lblMimotoKakunin11
        '
        Appearance139.BorderColor = System.Drawing.Color.Black
        Appearance139.TextHAlignAsString = "Left"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin11.Appearance = Appearance139
        Me.lblMimotoKakunin11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin11.JustifyFull = True
        Me.lblMimotoKakunin11.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin11.JustifyPaddingRight = 5
        Me.lblMimotoKakunin11.Location = New System.Drawing.Point(307, 137)
        Me.lblMimotoKakunin11.Name = "lblMimotoKakunin11"
        Me.lblMimotoKakunin11.Size = New System.Drawing.Size(38, 15)
        Me.lblMimotoKakunin11.TabIndex = 1442
        Me.lblMimotoKakunin11.Text = "身元"
        '
        'lblMimotoKakunin1
        '
        Appearance140.BorderColor = System.Drawing.Color.Black
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin1.Appearance = Appearance140
        Me.lblMimotoKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin1.Location = New System.Drawing.Point(305, 135)
        Me.lblMimotoKakunin1.Name = "lblMimotoKakunin1"
        Me.lblMimotoKakunin1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin1.Size = New System.Drawing.Size(43, 33)
        Me.lblMimotoKakunin1.TabIndex = 1439
        '
        'lblMimotoKakunin2
        '
        Appearance141.BorderColor = System.Drawing.Color.Black
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin2.Appearance = Appearance141
        Me.lblMimotoKakunin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin2.Location = New System.Drawing.Point(305, 167)
        Me.lblMimotoKakunin2.Name = "lblMimotoKakunin2"
        Me.lblMimotoKakunin2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin2.Size = New System.Drawing.Size(43, 31)
        Me.lblMimotoKakunin2.TabIndex = 1438
        '
        'lblKakuninShiyorui22
        '
        Appearance142.BorderColor = System.Drawing.Color.Black
        Appearance142.TextHAlignAsString = "Left"
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui22.Appearance = Appearance142
        Me.lblKakuninShiyorui22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui22.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui22.JustifyFull = True
        Me.lblKakuninShiyorui22.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui22.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui22.Location = New System.Drawing.Point(187, 160)
        Me.lblKakuninShiyorui22.Name = "lblKakuninShiyorui22"
        Me.lblKakuninShiyorui22.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui22.TabIndex = 1437
        Me.lblKakuninShiyorui22.Text = "通知カード・運転免許証"
        '
        'lblKakuninShiyorui23
        '
        Appearance143.BorderColor = System.Drawing.Color.Black
        Appearance143.TextHAlignAsString = "Left"
        Appearance143.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui23.Appearance = Appearance143
        Me.lblKakuninShiyorui23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui23.JustifyFull = True
        Me.lblKakuninShiyorui23.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui23.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui23.Location = New System.Drawing.Point(187, 179)
        Me.lblKakuninShiyorui23.Name = "lblKakuninShiyorui23"
        Me.lblKakuninShiyorui23.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui23.TabIndex = 1436
        Me.lblKakuninShiyorui23.Text = "その他（                                                                           " & Global.Microsoft.VisualBasic.ChrW(12288) & "            " & Global.Microsoft.VisualBasic.ChrW(12288) & "                   " & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "   " & Global.Microsoft.VisualBasic.ChrW(12288) & "    " & Global.Microsoft.VisualBasic.ChrW(12288) & "）"
        '
        'lblKakuninShiyorui21
        '
        Appearance144.BorderColor = System.Drawing.Color.Black
        Appearance144.TextHAlignAsString = "Left"
        Appearance144.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui21.Appearance = Appearance144
        Me.lblKakuninShiyorui21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui21.JustifyFull = True
        Me.lblKakuninShiyorui21.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui21.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui21.Location = New System.Drawing.Point(187, 140)
        Me.lblKakuninShiyorui21.Name = "lblKakuninShiyorui21"
        Me.lblKakuninShiyorui21.Size = New System.Drawing.Size(97, 17)
        Me.lblKakuninShiyorui21.TabIndex = 1435
        Me.lblKakuninShiyorui21.Text = "個人番号カード"
        '
        'lblKakuninShiyorui2
        '
        Appearance145.BorderColor = System.Drawing.Color.Black
        Appearance145.TextHAlignAsString = "Center"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui2.Appearance = Appearance145
        Me.lblKakuninShiyorui2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuninShiyorui2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui2.JustifyPaddingLeft = 10
        Me.lblKakuninShiyorui2.JustifyPaddingRight = 10
        Me.lblKakuninShiyorui2.Location = New System.Drawing.Point(185, 135)
        Me.lblKakuninShiyorui2.Name = "lblKakuninShiyorui2"
        Me.lblKakuninShiyorui2.Size = New System.Drawing.Size(121, 63)
        Me.lblKakuninShiyorui2.TabIndex = 1428
        '
        'lblKakuninShiyorui1
        '
        Appearance146.BorderColor = System.Drawing.Color.Black
        Appearance146.TextHAlignAsString = "Center"
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui1.Appearance = Appearance146
        Me.lblKakuninShiyorui1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuninShiyorui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui1.JustifyPaddingLeft = 10
        Me.lblKakuninShiyorui1.JustifyPaddingRight = 10
        Me.lblKakuninShiyorui1.Location = New System.Drawing.Point(165, 135)
        Me.lblKakuninShiyorui1.Name = "lblKakuninShiyorui1"
        Me.lblKakuninShiyorui1.Size = New System.Drawing.Size(21, 63)
        Me.lblKakuninShiyorui1.TabIndex = 1427
        Me.lblKakuninShiyorui1.Text = "確認書類"
        '
        'txtSeiriCode
        '
        Me.txtSeiriCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtSeiriCode.Location = New System.Drawing.Point(160, 36)
        Me.txtSeiriCode.MaxLength = 8
        Me.txtSeiriCode.Name = "txtSeiriCode"
        Me.txtSeiriCode.ReadOnly = True
        Me.txtSeiriCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSeiriCode.Size = New System.Drawing.Size(70, 21)
        Me.txtSeiriCode.TabIndex = 1230
        Me.txtSeiriCode.TabStop = False
        Me.txtSeiriCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSeiriCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSeiriCode2
        '
        Appearance147.BorderColor = System.Drawing.Color.Black
        Appearance147.TextHAlignAsString = "Center"
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblSeiriCode2.Appearance = Appearance147
        Me.lblSeiriCode2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriCode2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeiriCode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriCode2.JustifyPaddingLeft = 10
        Me.lblSeiriCode2.JustifyPaddingRight = 10
        Me.lblSeiriCode2.Location = New System.Drawing.Point(153, 31)
        Me.lblSeiriCode2.Name = "lblSeiriCode2"
        Me.lblSeiriCode2.Size = New System.Drawing.Size(195, 30)
        Me.lblSeiriCode2.TabIndex = 1259
        '
        'lblKbn32
        '
        Appearance148.BorderColor = System.Drawing.Color.Black
        Appearance148.TextHAlignAsString = "Center"
        Appearance148.TextVAlignAsString = "Middle"
        Me.lblKbn32.Appearance = Appearance148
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
        Appearance149.BorderColor = System.Drawing.Color.Black
        Appearance149.TextHAlignAsString = "Center"
        Appearance149.TextVAlignAsString = "Middle"
        Me.lblKbn31.Appearance = Appearance149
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
        Appearance150.BorderColor = System.Drawing.Color.Black
        Appearance150.TextHAlignAsString = "Center"
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblKbn22.Appearance = Appearance150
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
        Appearance151.BorderColor = System.Drawing.Color.Black
        Appearance151.TextHAlignAsString = "Center"
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblKbn21.Appearance = Appearance151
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
        Appearance152.BorderColor = System.Drawing.Color.Black
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblKbn12.Appearance = Appearance152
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
        Appearance153.BorderColor = System.Drawing.Color.Black
        Appearance153.TextHAlignAsString = "Center"
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblKbn11.Appearance = Appearance153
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
        Appearance154.BorderColor = System.Drawing.Color.Black
        Appearance154.TextHAlignAsString = "Center"
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblSodan2.Appearance = Appearance154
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
        Appearance155.BorderColor = System.Drawing.Color.Black
        Appearance155.TextHAlignAsString = "Center"
        Appearance155.TextVAlignAsString = "Middle"
        Me.lblSodan1.Appearance = Appearance155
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
        Appearance156.BorderColor = System.Drawing.Color.Black
        Appearance156.TextHAlignAsString = "Left"
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblShidoDate2.Appearance = Appearance156
        Me.lblShidoDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShidoDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShidoDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidoDate2.JustifyPaddingLeft = 10
        Me.lblShidoDate2.JustifyPaddingRight = 10
        Me.lblShidoDate2.Location = New System.Drawing.Point(24, 214)
        Me.lblShidoDate2.Name = "lblShidoDate2"
        Me.lblShidoDate2.Size = New System.Drawing.Size(193, 36)
        Me.lblShidoDate2.TabIndex = 1249
        '
        'lblShidoDate1
        '
        Appearance157.BorderColor = System.Drawing.Color.Black
        Appearance157.TextHAlignAsString = "Center"
        Appearance157.TextVAlignAsString = "Middle"
        Me.lblShidoDate1.Appearance = Appearance157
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
        'lblKakunin2
        '
        Appearance158.BorderColor = System.Drawing.Color.Black
        Appearance158.TextHAlignAsString = "Center"
        Appearance158.TextVAlignAsString = "Middle"
        Me.lblKakunin2.Appearance = Appearance158
        Me.lblKakunin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin2.JustifyPaddingLeft = 10
        Me.lblKakunin2.JustifyPaddingRight = 10
        Me.lblKakunin2.Location = New System.Drawing.Point(121, 152)
        Me.lblKakunin2.Name = "lblKakunin2"
        Me.lblKakunin2.Size = New System.Drawing.Size(45, 46)
        Me.lblKakunin2.TabIndex = 1243
        '
        'lblTsushinHidukeran2
        '
        Appearance159.BorderColor = System.Drawing.Color.Black
        Appearance159.TextHAlignAsString = "Center"
        Appearance159.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran2.Appearance = Appearance159
        Me.lblTsushinHidukeran2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran2.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran2.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran2.Location = New System.Drawing.Point(24, 152)
        Me.lblTsushinHidukeran2.Name = "lblTsushinHidukeran2"
        Me.lblTsushinHidukeran2.Size = New System.Drawing.Size(98, 46)
        Me.lblTsushinHidukeran2.TabIndex = 1242
        '
        'lblKakunin1
        '
        Appearance160.BorderColor = System.Drawing.Color.Black
        Appearance160.TextHAlignAsString = "Center"
        Appearance160.TextVAlignAsString = "Middle"
        Me.lblKakunin1.Appearance = Appearance160
        Me.lblKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakunin1.JustifyPaddingLeft = 10
        Me.lblKakunin1.JustifyPaddingRight = 10
        Me.lblKakunin1.Location = New System.Drawing.Point(121, 135)
        Me.lblKakunin1.Name = "lblKakunin1"
        Me.lblKakunin1.Size = New System.Drawing.Size(45, 18)
        Me.lblKakunin1.TabIndex = 1240
        Me.lblKakunin1.Text = "確認印"
        '
        'lblTsushinHidukeran1
        '
        Appearance161.BorderColor = System.Drawing.Color.Black
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran1.Appearance = Appearance161
        Me.lblTsushinHidukeran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran1.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran1.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran1.Location = New System.Drawing.Point(24, 135)
        Me.lblTsushinHidukeran1.Name = "lblTsushinHidukeran1"
        Me.lblTsushinHidukeran1.Size = New System.Drawing.Size(98, 18)
        Me.lblTsushinHidukeran1.TabIndex = 1239
        Me.lblTsushinHidukeran1.Text = "通 信 日 付 印"
        '
        'lblKyokuShitei2
        '
        Appearance162.BorderColor = System.Drawing.Color.Black
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei2.Appearance = Appearance162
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
        Appearance163.BorderColor = System.Drawing.Color.Black
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblChoShitei2.Appearance = Appearance163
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
        Appearance164.BorderColor = System.Drawing.Color.Black
        Appearance164.TextHAlignAsString = "Center"
        Appearance164.TextVAlignAsString = "Middle"
        Me.lblShido2.Appearance = Appearance164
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
        Appearance165.BorderColor = System.Drawing.Color.Black
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn2.Appearance = Appearance165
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
        Appearance166.BorderColor = System.Drawing.Color.Black
        Appearance166.TextHAlignAsString = "Center"
        Appearance166.TextVAlignAsString = "Middle"
        Me.lblKyokuShitei1.Appearance = Appearance166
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
        Appearance167.BorderColor = System.Drawing.Color.Black
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblChoShitei1.Appearance = Appearance167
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
        Appearance168.BorderColor = System.Drawing.Color.Black
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblShido1.Appearance = Appearance168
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
        Appearance169.BorderColor = System.Drawing.Color.Black
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate2.Appearance = Appearance169
        Me.lblShinkokuDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDate2.JustifyPaddingLeft = 10
        Me.lblShinkokuDate2.JustifyPaddingRight = 10
        Me.lblShinkokuDate2.Location = New System.Drawing.Point(153, 60)
        Me.lblShinkokuDate2.Name = "lblShinkokuDate2"
        Me.lblShinkokuDate2.Size = New System.Drawing.Size(195, 30)
        Me.lblShinkokuDate2.TabIndex = 1231
        '
        'lblIchirenCode2
        '
        Appearance170.BorderColor = System.Drawing.Color.Black
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblIchirenCode2.Appearance = Appearance170
        Me.lblIchirenCode2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIchirenCode2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIchirenCode2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIchirenCode2.JustifyPaddingLeft = 10
        Me.lblIchirenCode2.JustifyPaddingRight = 10
        Me.lblIchirenCode2.Location = New System.Drawing.Point(153, 2)
        Me.lblIchirenCode2.Name = "lblIchirenCode2"
        Me.lblIchirenCode2.Size = New System.Drawing.Size(195, 30)
        Me.lblIchirenCode2.TabIndex = 1229
    End Sub
End Class
