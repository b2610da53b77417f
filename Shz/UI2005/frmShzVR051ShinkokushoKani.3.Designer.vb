Partial Public Class frmShzVR051ShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        lblKbn31.Text = "区分3"
        Appearance138.BorderColor = System.Drawing.Color.Black
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        lblKbn22.Appearance = Appearance138
        lblKbn22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKbn22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblKbn22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKbn22.JustifyPaddingLeft = 10
        lblKbn22.JustifyPaddingRight = 10
        Me.lblKbn22.Location = New System.Drawing.Point(89, 169)
        Me.lblKbn22.Name = "lblKbn22"
        Me.lblKbn22.Size = New System.Drawing.Size(34, 35)
        Me.lblKbn22.TabIndex = 1255
        Appearance140.BorderColor = System.Drawing.Color.Black
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        lblKbn21.Appearance = Appearance140
        lblKbn21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKbn21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblKbn21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKbn21.JustifyPaddingLeft = 10
        lblKbn21.JustifyPaddingRight = 10
        Me.lblKbn21.Location = New System.Drawing.Point(89, 152)
        Me.lblKbn21.Name = "lblKbn21"
        Me.lblKbn21.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn21.TabIndex = 1254
        Me.lblKbn21.Text = "区分2"
        Appearance141.BorderColor = System.Drawing.Color.Black
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        lblKbn12.Appearance = Appearance141
        lblKbn12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKbn12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblKbn12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKbn12.JustifyPaddingLeft = 10
        lblKbn12.JustifyPaddingRight = 10
        Me.lblKbn12.Location = New System.Drawing.Point(57, 169)
        Me.lblKbn12.Name = "lblKbn12"
        Me.lblKbn12.Size = New System.Drawing.Size(34, 35)
        Me.lblKbn12.TabIndex = 1253
        Appearance139.BorderColor = System.Drawing.Color.Black
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        lblKbn11.Appearance = Appearance139
        lblKbn11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKbn11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblKbn11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKbn11.JustifyPaddingLeft = 10
        lblKbn11.JustifyPaddingRight = 10
        Me.lblKbn11.Location = New System.Drawing.Point(57, 152)
        Me.lblKbn11.Name = "lblKbn11"
        Me.lblKbn11.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn11.TabIndex = 1252
        Me.lblKbn11.Text = "区分1"
        Appearance142.BorderColor = System.Drawing.Color.Black
        Appearance142.TextHAlignAsString = "Center"
        Appearance142.TextVAlignAsString = "Middle"
        lblSodan2.Appearance = Appearance142
        lblSodan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblSodan2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblSodan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSodan2.JustifyPaddingLeft = 10
        lblSodan2.JustifyPaddingRight = 10
        Me.lblSodan2.Location = New System.Drawing.Point(24, 169)
        Me.lblSodan2.Name = "lblSodan2"
        Me.lblSodan2.Size = New System.Drawing.Size(34, 35)
        Me.lblSodan2.TabIndex = 1251
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        lblSodan1.Appearance = Appearance8
        lblSodan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblSodan1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblSodan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSodan1.JustifyPaddingLeft = 10
        lblSodan1.JustifyPaddingRight = 10
        Me.lblSodan1.Location = New System.Drawing.Point(24, 152)
        Me.lblSodan1.Name = "lblSodan1"
        Me.lblSodan1.Size = New System.Drawing.Size(34, 18)
        Me.lblSodan1.TabIndex = 1250
        Me.lblSodan1.Text = "相談"
        Appearance38.BorderColor = System.Drawing.Color.Black
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        lblTsushinHidukeran1.Appearance = Appearance38
        lblTsushinHidukeran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblTsushinHidukeran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblTsushinHidukeran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTsushinHidukeran1.JustifyPaddingLeft = 10
        lblTsushinHidukeran1.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran1.Location = New System.Drawing.Point(24, 101)
        Me.lblTsushinHidukeran1.Name = "lblTsushinHidukeran1"
        Me.lblTsushinHidukeran1.Size = New System.Drawing.Size(54, 52)
        Me.lblTsushinHidukeran1.TabIndex = 1239
        Me.lblTsushinHidukeran1.Text = "通信" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日付印"
        Appearance41.BorderColor = System.Drawing.Color.Black
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        lblKyokuShitei2.Appearance = Appearance41
        lblKyokuShitei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKyokuShitei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblKyokuShitei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyokuShitei2.JustifyPaddingLeft = 10
        lblKyokuShitei2.JustifyPaddingRight = 10
        Me.lblKyokuShitei2.Location = New System.Drawing.Point(273, 21)
        Me.lblKyokuShitei2.Name = "lblKyokuShitei2"
        Me.lblKyokuShitei2.Size = New System.Drawing.Size(75, 30)
        Me.lblKyokuShitei2.TabIndex = 1238
        Appearance45.BorderColor = System.Drawing.Color.Black
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        lblChoShitei2.Appearance = Appearance45
        lblChoShitei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblChoShitei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblChoShitei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChoShitei2.JustifyPaddingLeft = 10
        lblChoShitei2.JustifyPaddingRight = 10
        Me.lblChoShitei2.Location = New System.Drawing.Point(214, 21)
        Me.lblChoShitei2.Name = "lblChoShitei2"
        Me.lblChoShitei2.Size = New System.Drawing.Size(60, 30)
        Me.lblChoShitei2.TabIndex = 1237
        Appearance46.BorderColor = System.Drawing.Color.Black
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        lblShido2.Appearance = Appearance46
        lblShido2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblShido2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblShido2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShido2.JustifyPaddingLeft = 10
        lblShido2.JustifyPaddingRight = 10
        Me.lblShido2.Location = New System.Drawing.Point(155, 21)
        Me.lblShido2.Name = "lblShido2"
        Me.lblShido2.Size = New System.Drawing.Size(60, 30)
        Me.lblShido2.TabIndex = 1236
        Appearance49.BorderColor = System.Drawing.Color.Black
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        lblShinkokuKbn2.Appearance = Appearance49
        lblShinkokuKbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblShinkokuKbn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblShinkokuKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShinkokuKbn2.JustifyPaddingLeft = 10
        lblShinkokuKbn2.JustifyPaddingRight = 10
        Me.lblShinkokuKbn2.Location = New System.Drawing.Point(24, 21)
        Me.lblShinkokuKbn2.Name = "lblShinkokuKbn2"
        Me.lblShinkokuKbn2.Size = New System.Drawing.Size(132, 30)
        Me.lblShinkokuKbn2.TabIndex = 1235
        Appearance66.BorderColor = System.Drawing.Color.Black
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        lblKyokuShitei1.Appearance = Appearance66
        lblKyokuShitei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKyokuShitei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblKyokuShitei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyokuShitei1.JustifyPaddingLeft = 10
        lblKyokuShitei1.JustifyPaddingRight = 10
        Me.lblKyokuShitei1.Location = New System.Drawing.Point(273, 4)
        Me.lblKyokuShitei1.Name = "lblKyokuShitei1"
        Me.lblKyokuShitei1.Size = New System.Drawing.Size(75, 18)
        Me.lblKyokuShitei1.TabIndex = 1234
        Me.lblKyokuShitei1.Text = "局指定"
        Appearance102.BorderColor = System.Drawing.Color.Black
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        lblChoShitei1.Appearance = Appearance102
        lblChoShitei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblChoShitei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblChoShitei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblChoShitei1.JustifyPaddingLeft = 10
        lblChoShitei1.JustifyPaddingRight = 10
        Me.lblChoShitei1.Location = New System.Drawing.Point(214, 4)
        Me.lblChoShitei1.Name = "lblChoShitei1"
        Me.lblChoShitei1.Size = New System.Drawing.Size(60, 18)
        Me.lblChoShitei1.TabIndex = 1233
        Me.lblChoShitei1.Text = "庁指定"
        Appearance117.BorderColor = System.Drawing.Color.Black
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        lblShido1.Appearance = Appearance117
        lblShido1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblShido1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblShido1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShido1.JustifyPaddingLeft = 10
        lblShido1.JustifyPaddingRight = 10
        Me.lblShido1.Location = New System.Drawing.Point(155, 4)
        Me.lblShido1.Name = "lblShido1"
        Me.lblShido1.Size = New System.Drawing.Size(60, 18)
        Me.lblShido1.TabIndex = 1232
        Me.lblShido1.Text = "指導等"
        Appearance122.BorderColor = System.Drawing.Color.Black
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        lblShinkokuKbn1.Appearance = Appearance122
        lblShinkokuKbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblShinkokuKbn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblShinkokuKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShinkokuKbn1.JustifyPaddingLeft = 10
        lblShinkokuKbn1.JustifyPaddingRight = 10
        Me.lblShinkokuKbn1.Location = New System.Drawing.Point(24, 4)
        Me.lblShinkokuKbn1.Name = "lblShinkokuKbn1"
        Me.lblShinkokuKbn1.Size = New System.Drawing.Size(132, 18)
        Me.lblShinkokuKbn1.TabIndex = 1228
        Me.lblShinkokuKbn1.Text = "申   告   区   分"
        Appearance125.BorderColor = System.Drawing.Color.Black
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Middle"
        lblShinkokuDate1.Appearance = Appearance125
        lblShinkokuDate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblShinkokuDate1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        lblShinkokuDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShinkokuDate1.JustifyPaddingLeft = 10
        lblShinkokuDate1.JustifyPaddingRight = 10
        Me.lblShinkokuDate1.Location = New System.Drawing.Point(24, 50)
        Me.lblShinkokuDate1.Name = "lblShinkokuDate1"
        Me.lblShinkokuDate1.Size = New System.Drawing.Size(54, 52)
        Me.lblShinkokuDate1.TabIndex = 1227
        Me.lblShinkokuDate1.Text = "申告" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年月日"
        Appearance126.BorderColor = System.Drawing.Color.Black
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        lblZeimushoShoriran.Appearance = Appearance126
        lblZeimushoShoriran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeimushoShoriran.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        lblZeimushoShoriran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoShoriran.Location = New System.Drawing.Point(2, 4)
        Me.lblZeimushoShoriran.Name = "lblZeimushoShoriran"
        Me.lblZeimushoShoriran.Size = New System.Drawing.Size(23, 200)
        Me.lblZeimushoShoriran.TabIndex = 1220
        Me.lblZeimushoShoriran.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(350, 204)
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
        Me.pnlRangaiUpper.Location = New System.Drawing.Point(8, 28)
        Me.pnlRangaiUpper.Name = "pnlRangaiUpper"
        Me.pnlRangaiUpper.Size = New System.Drawing.Size(568, 56)
        Me.pnlRangaiUpper.TabIndex = 2
        '
        'txtRangaiUpper2
        '
        Me.txtRangaiUpper2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUpper2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUpper2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUpper2.Location = New System.Drawing.Point(195, 30)
        Me.txtRangaiUpper2.MaxLength = 44
        Me.txtRangaiUpper2.Name = "txtRangaiUpper2"
        Me.txtRangaiUpper2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUpper2.Size = New System.Drawing.Size(365, 21)
        Me.txtRangaiUpper2.TabIndex = 1
        '
        'lblRangaiUpper2
        '
        Appearance134.BorderColor = System.Drawing.Color.Black
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper2.Appearance = Appearance134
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
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine51.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine51.TabIndex = 3
        Me.JalnorexLine51.TabStop = False
        '
        'txtRangaiUpper1
        '
        Me.txtRangaiUpper1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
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
        Appearance135.BorderColor = System.Drawing.Color.Black
        Appearance135.TextHAlignAsString = "Center"
        Appearance135.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper1.Appearance = Appearance135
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
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine52.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine52.TabIndex = 1
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(563, 53)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'pnlNozeiInfo
        '
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine30)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName3)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago3)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiYubin)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichiAddressFurigana)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine90)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddressFurigana1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblZipCodeKigo)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine89)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddressFurigana2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichiTel2)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiTel)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinNumberStatus)
        Me.pnlNozeiInfo.Controls.Add(Me.txtHojinNumber)
        Me.pnlNozeiInfo.Controls.Add(Me.lblHojinKojinNumberFuyou)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber12)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber11)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber1)
        Me.pnlNozeiInfo.Controls.Add(Me.pnlNozeichiAddressInyoMoto)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaName)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaFrigana)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYago)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYagoFurigana)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlNozeiInfo.Controls.Add(Me.txtZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine3)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName1)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichiTel)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine2)
        Me.pnlNozeiInfo.Location = New System.Drawing.Point(8, 90)
        Me.pnlNozeiInfo.Name = "pnlNozeiInfo"
        Me.pnlNozeiInfo.Size = New System.Drawing.Size(453, 347)
        Me.pnlNozeiInfo.TabIndex = 3
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(5, 9)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 329)
        Me.JalnorexLine30.TabIndex = 2169
        Me.JalnorexLine30.TabStop = False
        '
        'lblDaihyoshaName3
        '
        Appearance120.BorderColor = System.Drawing.Color.Transparent
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName3.Appearance = Appearance120
        Me.lblDaihyoshaName3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoshaName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName3.JustifyFull = True
        Me.lblDaihyoshaName3.JustifyPaddingLeft = 5
        Me.lblDaihyoshaName3.JustifyPaddingRight = 5
        Me.lblDaihyoshaName3.Location = New System.Drawing.Point(5, 291)
        Me.lblDaihyoshaName3.Name = "lblDaihyoshaName3"
        Me.lblDaihyoshaName3.Size = New System.Drawing.Size(90, 17)
        Me.lblDaihyoshaName3.TabIndex = 2171
        Me.lblDaihyoshaName3.Text = "フリガナ"
        '
        'lblYago3
        '
        Appearance91.BorderColor = System.Drawing.Color.Transparent
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblYago3.Appearance = Appearance91
        Me.lblYago3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago3.JustifyFull = True
        Me.lblYago3.JustifyPaddingLeft = 5
        Me.lblYago3.JustifyPaddingRight = 5
        Me.lblYago3.Location = New System.Drawing.Point(5, 200)
        Me.lblYago3.Name = "lblYago3"
        Me.lblYago3.Size = New System.Drawing.Size(90, 17)
        Me.lblYago3.TabIndex = 2170
        Me.lblYago3.Text = "フリガナ"
        '
        'txtNozeichiYubin
        '
        Me.txtNozeichiYubin.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNozeichiYubin.ControlEffect = GrapeCity.Win.Input.ControlEffect.InactivateBackColor
        Me.txtNozeichiYubin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiYubin.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.txtNozeichiYubin.Location = New System.Drawing.Point(121, 108)
        Me.txtNozeichiYubin.Name = "txtNozeichiYubin"
        Me.txtNozeichiYubin.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNozeichiYubin.ReadOnly = True
        Me.txtNozeichiYubin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiYubin.Size = New System.Drawing.Size(72, 20)
        Me.txtNozeichiYubin.TabIndex = 4
        Me.txtNozeichiYubin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtNozeichiYubin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeichiYubin.Value = ""
        '
        'lblNozeichiAddressFurigana
        '
        Appearance103.BorderColor = System.Drawing.Color.Transparent
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressFurigana.Appearance = Appearance103
        Me.lblNozeichiAddressFurigana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichiAddressFurigana.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeichiAddressFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddressFurigana.JustifyFull = True
        Me.lblNozeichiAddressFurigana.JustifyPaddingLeft = 5
        Me.lblNozeichiAddressFurigana.JustifyPaddingRight = 5
        Me.lblNozeichiAddressFurigana.Location = New System.Drawing.Point(5, 33)
        Me.lblNozeichiAddressFurigana.Name = "lblNozeichiAddressFurigana"
        Me.lblNozeichiAddressFurigana.Size = New System.Drawing.Size(90, 103)
        Me.lblNozeichiAddressFurigana.TabIndex = 2168
        Me.lblNozeichiAddressFurigana.Text = "フリガナ"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Up
        Me.JalnorexLine90.Location = New System.Drawing.Point(95, 105)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(351, 1)
        Me.JalnorexLine90.TabIndex = 2167
        Me.JalnorexLine90.TabStop = False
        '
        'txtNozeichiAddressFurigana1
        '
        Me.txtNozeichiAddressFurigana1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddressFurigana1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddressFurigana1.Format = "H"
        Me.txtNozeichiAddressFurigana1.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtNozeichiAddressFurigana1.Location = New System.Drawing.Point(102, 62)
        Me.txtNozeichiAddressFurigana1.MaxHistoryCount = 0
        Me.txtNozeichiAddressFurigana1.MaxLength = 40
        Me.txtNozeichiAddressFurigana1.Name = "txtNozeichiAddressFurigana1"
        Me.txtNozeichiAddressFurigana1.ReadOnly = True
        Me.txtNozeichiAddressFurigana1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddressFurigana1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddressFurigana1.TabIndex = 7
        Me.txtNozeichiAddressFurigana1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddressFurigana1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZipCodeKigo
        '
        Appearance108.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblZipCodeKigo.Appearance = Appearance108
        Me.lblZipCodeKigo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZipCodeKigo.Location = New System.Drawing.Point(101, 108)
        Me.lblZipCodeKigo.Name = "lblZipCodeKigo"
        Me.lblZipCodeKigo.Size = New System.Drawing.Size(17, 21)
        Me.lblZipCodeKigo.TabIndex = 2165
        Me.lblZipCodeKigo.Text = "〒"
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Up
        Me.JalnorexLine89.Location = New System.Drawing.Point(95, 59)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine89.TabIndex = 2164
        Me.JalnorexLine89.TabStop = False
        '
        'txtNozeichiAddressFurigana2
        '
        Me.txtNozeichiAddressFurigana2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddressFurigana2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddressFurigana2.Format = "H"
        Me.txtNozeichiAddressFurigana2.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtNozeichiAddressFurigana2.Location = New System.Drawing.Point(102, 82)
        Me.txtNozeichiAddressFurigana2.MaxHistoryCount = 0
        Me.txtNozeichiAddressFurigana2.MaxLength = 40
        Me.txtNozeichiAddressFurigana2.Name = "txtNozeichiAddressFurigana2"
        Me.txtNozeichiAddressFurigana2.ReadOnly = True
        Me.txtNozeichiAddressFurigana2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddressFurigana2.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddressFurigana2.TabIndex = 8
        Me.txtNozeichiAddressFurigana2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddressFurigana2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    End Sub
End Class
