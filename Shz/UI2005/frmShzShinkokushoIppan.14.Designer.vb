Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance1 As New Infragistics.Win.Appearance
        Dim Appearance2 As New Infragistics.Win.Appearance
        Dim Appearance3 As New Infragistics.Win.Appearance
        Dim Appearance4 As New Infragistics.Win.Appearance
        Dim Appearance5 As New Infragistics.Win.Appearance
        Dim Appearance6 As New Infragistics.Win.Appearance
        Dim Appearance7 As New Infragistics.Win.Appearance
        Dim Appearance8 As New Infragistics.Win.Appearance
        Dim Appearance9 As New Infragistics.Win.Appearance
        Dim Appearance10 As New Infragistics.Win.Appearance
        Dim Appearance11 As New Infragistics.Win.Appearance
        Dim Appearance12 As New Infragistics.Win.Appearance
        Dim Appearance13 As New Infragistics.Win.Appearance
        Dim Appearance14 As New Infragistics.Win.Appearance
        Dim Appearance15 As New Infragistics.Win.Appearance
        Dim Appearance16 As New Infragistics.Win.Appearance

        '
        'lblKyokuShitei
        '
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
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblChoShitei.Appearance = Appearance1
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
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShido.Appearance = Appearance2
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
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.JalnorexLabel14.Appearance = Appearance3
        Me.JalnorexLabel14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel14.JustifyPaddingLeft = 10
        Me.JalnorexLabel14.JustifyPaddingRight = 10
        Me.JalnorexLabel14.Location = New System.Drawing.Point(152, 200)
        Me.JalnorexLabel14.Name = "JalnorexLabel14"
        Me.JalnorexLabel14.Size = New System.Drawing.Size(195, 30)
        Me.JalnorexLabel14.TabIndex = 1231
        Me.JalnorexLabel14.Text = " 平成　 　年  　月  　日"
        '
        'JalnorexLabel7
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.JalnorexLabel7.Appearance = Appearance4
        Me.JalnorexLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel7.JustifyPaddingLeft = 10
        Me.JalnorexLabel7.JustifyPaddingRight = 10
        Me.JalnorexLabel7.Location = New System.Drawing.Point(153, 2)
        Me.JalnorexLabel7.Name = "JalnorexLabel7"
        Me.JalnorexLabel7.Size = New System.Drawing.Size(195, 30)
        Me.JalnorexLabel7.TabIndex = 1229
        '
        'lblShinkokuKbn
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn.Appearance = Appearance5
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
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate.Appearance = Appearance6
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
        Me.txtYohi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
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
        Me.txtShokan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShokan.Size = New System.Drawing.Size(24, 24)
        Me.txtShokan.TabIndex = 0
        Me.txtShokan.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShokan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSeiriCode
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSeiriCode.Appearance = Appearance7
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
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblYohi.Appearance = Appearance8
        Me.lblYohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYohi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYohi.Location = New System.Drawing.Point(70, 31)
        Me.lblYohi.Name = "lblYohi"
        Me.lblYohi.Size = New System.Drawing.Size(14, 30)
        Me.lblYohi.TabIndex = 1223
        Me.lblYohi.Text = "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "否"
        '
        'lblShokan
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShokan.Appearance = Appearance9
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
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblIchirenCode.Appearance = Appearance10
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
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZeimushoShoriran.Appearance = Appearance11
        Me.lblZeimushoShoriran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoShoriran.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoShoriran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoShoriran.Location = New System.Drawing.Point(2, 2)
        Me.lblZeimushoShoriran.Name = "lblZeimushoShoriran"
        Me.lblZeimushoShoriran.Size = New System.Drawing.Size(23, 248)
        Me.lblZeimushoShoriran.TabIndex = 1220
        Me.lblZeimushoShoriran.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RowTwoLine
        Me.JalnorexLine47.LineWidth = 2
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(350, 252)
        Me.JalnorexLine47.TabIndex = 0
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexPanel7
        '
        Me.JalnorexPanel7.Controls.Add(Me.txtRangaiUpper2)
        Me.JalnorexPanel7.Controls.Add(Me.lblRangaiUpper2)
        Me.JalnorexPanel7.Controls.Add(Me.JalnorexLine51)
        Me.JalnorexPanel7.Controls.Add(Me.txtRangaiUpper1)
        Me.JalnorexPanel7.Controls.Add(Me.lblRangaiUpper1)
        Me.JalnorexPanel7.Controls.Add(Me.JalnorexLine52)
        Me.JalnorexPanel7.Controls.Add(Me.JalnorexLine53)
        Me.JalnorexPanel7.Location = New System.Drawing.Point(8, 8)
        Me.JalnorexPanel7.Name = "JalnorexPanel7"
        Me.JalnorexPanel7.Size = New System.Drawing.Size(568, 56)
        Me.JalnorexPanel7.TabIndex = 0
        '
        'txtRangaiUpper2
        '
        Me.txtRangaiUpper2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUpper2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUpper2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUpper2.Location = New System.Drawing.Point(195, 30)
        Me.txtRangaiUpper2.MaxLength = 44
        Me.txtRangaiUpper2.Name = "txtRangaiUpper2"
        Me.txtRangaiUpper2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtRangaiUpper2.Size = New System.Drawing.Size(365, 21)
        Me.txtRangaiUpper2.TabIndex = 1
        '
        'lblRangaiUpper2
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper2.Appearance = Appearance12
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
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RowTwoLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine51.TabIndex = 1245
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
        Me.txtRangaiUpper1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtRangaiUpper1.Size = New System.Drawing.Size(461, 21)
        Me.txtRangaiUpper1.TabIndex = 0
        '
        'lblRangaiUpper1
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper1.Appearance = Appearance13
        Me.lblRangaiUpper1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiUpper1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiUpper1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiUpper1.JustifyPaddingLeft = 10
        Me.lblRangaiUpper1.JustifyPaddingRight = 10
        Me.lblRangaiUpper1.Location = New System.Drawing.Point(5, 4)
        Me.lblRangaiUpper1.Name = "lblRangaiUpper1"
        Me.lblRangaiUpper1.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiUpper1.TabIndex = 1238
        Me.lblRangaiUpper1.Text = "欄外上上段"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RowTwoLine
        Me.JalnorexLine52.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine52.TabIndex = 1242
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RowTwoLine
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(563, 53)
        Me.JalnorexLine53.TabIndex = 1339
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexPanel8
        '
        Me.JalnorexPanel8.Controls.Add(Me.txtRangaiLower2)
        Me.JalnorexPanel8.Controls.Add(Me.lblRangaiLower2)
        Me.JalnorexPanel8.Controls.Add(Me.JalnorexLine50)
        Me.JalnorexPanel8.Controls.Add(Me.txtRangaiLower1)
        Me.JalnorexPanel8.Controls.Add(Me.lblRangaiLower1)
        Me.JalnorexPanel8.Controls.Add(Me.JalnorexLine31)
        Me.JalnorexPanel8.Controls.Add(Me.JalnorexLine49)
        Me.JalnorexPanel8.Location = New System.Drawing.Point(8, 1269)
        Me.JalnorexPanel8.Name = "JalnorexPanel8"
        Me.JalnorexPanel8.Size = New System.Drawing.Size(496, 56)
        Me.JalnorexPanel8.TabIndex = 7
        '
        'txtRangaiLower2
        '
        Me.txtRangaiLower2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower2.Location = New System.Drawing.Point(323, 30)
        Me.txtRangaiLower2.MaxLength = 19
        Me.txtRangaiLower2.Name = "txtRangaiLower2"
        Me.txtRangaiLower2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtRangaiLower2.Size = New System.Drawing.Size(165, 21)
        Me.txtRangaiLower2.TabIndex = 1
        '
        'lblRangaiLower2
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = Appearance14
        Me.lblRangaiLower2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiLower2.JustifyPaddingLeft = 10
        Me.lblRangaiLower2.JustifyPaddingRight = 10
        Me.lblRangaiLower2.Location = New System.Drawing.Point(5, 28)
        Me.lblRangaiLower2.Name = "lblRangaiLower2"
        Me.lblRangaiLower2.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiLower2.TabIndex = 1244
        Me.lblRangaiLower2.Text = "欄外下下段"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RowTwoLine
        Me.JalnorexLine50.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine50.TabIndex = 1245
        Me.JalnorexLine50.TabStop = False
        '
        'txtRangaiLower1
        '
        Me.txtRangaiLower1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower1.Location = New System.Drawing.Point(99, 6)
        Me.txtRangaiLower1.MaxLength = 48
        Me.txtRangaiLower1.Name = "txtRangaiLower1"
        Me.txtRangaiLower1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtRangaiLower1.Size = New System.Drawing.Size(389, 21)
        Me.txtRangaiLower1.TabIndex = 0
        '
        'lblRangaiLower1
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = Appearance15
        Me.lblRangaiLower1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiLower1.JustifyPaddingLeft = 10
        Me.lblRangaiLower1.JustifyPaddingRight = 10
        Me.lblRangaiLower1.Location = New System.Drawing.Point(5, 4)
        Me.lblRangaiLower1.Name = "lblRangaiLower1"
        Me.lblRangaiLower1.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiLower1.TabIndex = 1238
        Me.lblRangaiLower1.Text = "欄外下上段"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RowTwoLine
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RowTwoLine
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(491, 53)
        Me.JalnorexLine49.TabIndex = 0
        Me.JalnorexLine49.TabStop = False
        '
        'lblYokunenSofu
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblYokunenSofu.Appearance = Appearance16
        Me.lblYokunenSofu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokunenSofu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokunenSofu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokunenSofu.Location = New System.Drawing.Point(625, 56)
        Me.lblYokunenSofu.Name = "lblYokunenSofu"
        Me.lblYokunenSofu.Size = New System.Drawing.Size(68, 28)
        Me.lblYokunenSofu.TabIndex = 1402
        Me.lblYokunenSofu.Text = "翌 年 以 降送 付 不 要"
        '
        'pnlSofu
        '
        Me.pnlSofu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSofu.Controls.Add(Me.lblSofuFuyo)
        Me.pnlSofu.Controls.Add(Me.lblSofuYo)
        Me.pnlSofu.Controls.Add(Me.optSofuFuyo)
        Me.pnlSofu.Controls.Add(Me.optSofuYo)
    End Sub

End Class
