Partial Public Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()


        Me.lblShinkokuDate1.Text = "申 告 年 月 日"
        '
        'txtYohi
        '
        Me.txtYohi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtYohi.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtYohi.Location = New System.Drawing.Point(87, 64)
        Me.txtYohi.MaxLength = 1
        Me.txtYohi.Name = "txtYohi"
        Me.txtYohi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYohi.Size = New System.Drawing.Size(24, 24)
        Me.txtYohi.TabIndex = 2
        Me.txtYohi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtYohi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShokan
        '
        Me.txtShokan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtShokan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtShokan.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShokan.Location = New System.Drawing.Point(42, 64)
        Me.txtShokan.MaxLength = 2
        Me.txtShokan.Name = "txtShokan"
        Me.txtShokan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokan.Size = New System.Drawing.Size(24, 24)
        Me.txtShokan.TabIndex = 1
        Me.txtShokan.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShokan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSeiriCode1
        '
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSeiriCode1.Appearance = Appearance18
        Me.lblSeiriCode1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriCode1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeiriCode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriCode1.Location = New System.Drawing.Point(114, 61)
        Me.lblSeiriCode1.Name = "lblSeiriCode1"
        Me.lblSeiriCode1.Size = New System.Drawing.Size(40, 30)
        Me.lblSeiriCode1.TabIndex = 1224
        Me.lblSeiriCode1.Text = "整 理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番 号"
        '
        'lblYohi
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblYohi.Appearance = Appearance19
        Me.lblYohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYohi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYohi.Location = New System.Drawing.Point(69, 61)
        Me.lblYohi.Name = "lblYohi"
        Me.lblYohi.Size = New System.Drawing.Size(15, 30)
        Me.lblYohi.TabIndex = 1223
        Me.lblYohi.Text = "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "否"
        '
        'lblShokan
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblShokan.Appearance = Appearance20
        Me.lblShokan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShokan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShokan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokan.Location = New System.Drawing.Point(24, 61)
        Me.lblShokan.Name = "lblShokan"
        Me.lblShokan.Size = New System.Drawing.Size(15, 30)
        Me.lblShokan.TabIndex = 1222
        Me.lblShokan.Text = "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管"
        '
        'lblZeimushoShoriran
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblZeimushoShoriran.Appearance = Appearance21
        Me.lblZeimushoShoriran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoShoriran.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoShoriran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoShoriran.Location = New System.Drawing.Point(2, 32)
        Me.lblZeimushoShoriran.Name = "lblZeimushoShoriran"
        Me.lblZeimushoShoriran.Size = New System.Drawing.Size(23, 241)
        Me.lblZeimushoShoriran.TabIndex = 1220
        Me.lblZeimushoShoriran.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "処" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(350, 273)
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
        Me.pnlRangaiUpper.Location = New System.Drawing.Point(8, 68)
        Me.pnlRangaiUpper.Name = "pnlRangaiUpper"
        Me.pnlRangaiUpper.Size = New System.Drawing.Size(568, 56)
        Me.pnlRangaiUpper.TabIndex = 2
        '
        'txtRangaiUpper2
        '
        Me.txtRangaiUpper2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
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
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper2.Appearance = Appearance22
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
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine51.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine51.TabIndex = 3
        Me.JalnorexLine51.TabStop = False
        '
        'txtRangaiUpper1
        '
        Me.txtRangaiUpper1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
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
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper1.Appearance = Appearance23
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
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine52.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine52.TabIndex = 1
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(563, 53)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'pnlNozeiInfo
        '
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
        Me.pnlNozeiInfo.Location = New System.Drawing.Point(8, 130)
        Me.pnlNozeiInfo.Name = "pnlNozeiInfo"
        Me.pnlNozeiInfo.Size = New System.Drawing.Size(453, 277)
        Me.pnlNozeiInfo.TabIndex = 3
        '
        'lblNozeichiTel2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel2.Appearance = Appearance24
        Me.lblNozeichiTel2.AutoSize = True
        Me.lblNozeichiTel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiTel2.Location = New System.Drawing.Point(425, 107)
        Me.lblNozeichiTel2.Name = "lblNozeichiTel2"
        Me.lblNozeichiTel2.Size = New System.Drawing.Size(13, 17)
        Me.lblNozeichiTel2.TabIndex = 1406
        Me.lblNozeichiTel2.Text = ")"
        '
        'txtNozeichiTel
        '
        Me.txtNozeichiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtNozeichiTel.IsOverWrite = False
        Me.txtNozeichiTel.Location = New System.Drawing.Point(270, 105)
        Me.txtNozeichiTel.Name = "txtNozeichiTel"
        Me.txtNozeichiTel.Size = New System.Drawing.Size(153, 20)
        Me.txtNozeichiTel.TabIndex = 5
        Me.txtNozeichiTel.Tel = ""
        Me.txtNozeichiTel.Tel1 = ""
        Me.txtNozeichiTel.Tel2 = ""
        Me.txtNozeichiTel.Tel3 = ""
        Me.txtNozeichiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiTel.Value = ""
        '
        'lblKojinNumberStatus
        '
        Appearance25.BackColor = System.Drawing.Color.SkyBlue
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Bottom"
        Me.lblKojinNumberStatus.Appearance = Appearance25
        Me.lblKojinNumberStatus.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinNumberStatus.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinNumberStatus.JustifyPaddingLeft = 1
        Me.lblKojinNumberStatus.JustifyPaddingRight = 1
        Me.lblKojinNumberStatus.Location = New System.Drawing.Point(103, 190)
        Me.lblKojinNumberStatus.Name = "lblKojinNumberStatus"
        Me.lblKojinNumberStatus.Size = New System.Drawing.Size(55, 19)
        Me.lblKojinNumberStatus.TabIndex = 9
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtHojinNumber.Location = New System.Drawing.Point(102, 189)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(110, 21)
        Me.txtHojinNumber.TabIndex = 8
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojinKojinNumberFuyou
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblHojinKojinNumberFuyou.Appearance = Appearance26
        Me.lblHojinKojinNumberFuyou.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinKojinNumberFuyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKojinNumberFuyou.JustifyPaddingLeft = 1
        Me.lblHojinKojinNumberFuyou.JustifyPaddingRight = 1
        Me.lblHojinKojinNumberFuyou.Location = New System.Drawing.Point(103, 190)
        Me.lblHojinKojinNumberFuyou.Name = "lblHojinKojinNumberFuyou"
        Me.lblHojinKojinNumberFuyou.Size = New System.Drawing.Size(329, 20)
        Me.lblHojinKojinNumberFuyou.TabIndex = 1213
        '
        'lblKojinHojinNumber2
        '
        Appearance27.BorderColor = System.Drawing.Color.Black
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblKojinHojinNumber2.Appearance = Appearance27
        Me.lblKojinHojinNumber2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojinHojinNumber2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber2.JustifyPaddingLeft = 10
        Me.lblKojinHojinNumber2.JustifyPaddingRight = 10
        Me.lblKojinHojinNumber2.Location = New System.Drawing.Point(95, 180)
        Me.lblKojinHojinNumber2.Name = "lblKojinHojinNumber2"
        Me.lblKojinHojinNumber2.Size = New System.Drawing.Size(353, 40)
        Me.lblKojinHojinNumber2.TabIndex = 1211
        '
        'lblKojinHojinNumber12
        '
        Appearance28.BorderColor = System.Drawing.Color.Black
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Top"
        Me.lblKojinHojinNumber12.Appearance = Appearance28
        Me.lblKojinHojinNumber12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber12.JustifyFull = True
        Me.lblKojinHojinNumber12.JustifyPaddingLeft = 5
        Me.lblKojinHojinNumber12.JustifyPaddingRight = 5
        Me.lblKojinHojinNumber12.Location = New System.Drawing.Point(6, 204)
        Me.lblKojinHojinNumber12.Name = "lblKojinHojinNumber12"
        Me.lblKojinHojinNumber12.Size = New System.Drawing.Size(88, 14)
        Me.lblKojinHojinNumber12.TabIndex = 1210
        Me.lblKojinHojinNumber12.Text = "又は法人番号"
        '
        'lblKojinHojinNumber11
        '
        Appearance29.BorderColor = System.Drawing.Color.Black
        Appearance29.TextVAlignAsString = "Bottom"
        Me.lblKojinHojinNumber11.Appearance = Appearance29
        Me.lblKojinHojinNumber11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber11.JustifyFull = True
        Me.lblKojinHojinNumber11.JustifyPaddingLeft = 5
        Me.lblKojinHojinNumber11.JustifyPaddingRight = 5
        Me.lblKojinHojinNumber11.Location = New System.Drawing.Point(6, 183)
        Me.lblKojinHojinNumber11.Name = "lblKojinHojinNumber11"
        Me.lblKojinHojinNumber11.Size = New System.Drawing.Size(88, 18)
        Me.lblKojinHojinNumber11.TabIndex = 1209
        Me.lblKojinHojinNumber11.Text = "個人番号"
        '
        'lblKojinHojinNumber1
        '
        Appearance30.BorderColor = System.Drawing.Color.Black
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKojinHojinNumber1.Appearance = Appearance30
        Me.lblKojinHojinNumber1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojinHojinNumber1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber1.JustifyPaddingLeft = 10
        Me.lblKojinHojinNumber1.JustifyPaddingRight = 10
        Me.lblKojinHojinNumber1.Location = New System.Drawing.Point(5, 180)
        Me.lblKojinHojinNumber1.Name = "lblKojinHojinNumber1"
        Me.lblKojinHojinNumber1.Size = New System.Drawing.Size(91, 40)
        Me.lblKojinHojinNumber1.TabIndex = 1207
        '
        'pnlNozeichiAddressInyoMoto
        '
        Me.pnlNozeichiAddressInyoMoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn1)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn0)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.lblNozeichiAddressInyoMoto)
        Me.pnlNozeichiAddressInyoMoto.Location = New System.Drawing.Point(102, 34)
        Me.pnlNozeichiAddressInyoMoto.Name = "pnlNozeichiAddressInyoMoto"
        Me.pnlNozeichiAddressInyoMoto.Size = New System.Drawing.Size(332, 24)
        Me.pnlNozeichiAddressInyoMoto.TabIndex = 3
        '
        'optNozeichiAddressInyoMotoKbn1
        '
        Me.optNozeichiAddressInyoMotoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn1.Location = New System.Drawing.Point(108, 3)
        Me.optNozeichiAddressInyoMotoKbn1.Name = "optNozeichiAddressInyoMotoKbn1"
        Me.optNozeichiAddressInyoMotoKbn1.Size = New System.Drawing.Size(112, 20)
        Me.optNozeichiAddressInyoMotoKbn1.TabIndex = 1
        Me.optNozeichiAddressInyoMotoKbn1.Text = "事業所所在地"
        '
        'optNozeichiAddressInyoMotoKbn0
        '
        Me.optNozeichiAddressInyoMotoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn0.Location = New System.Drawing.Point(225, 3)
        Me.optNozeichiAddressInyoMotoKbn0.Name = "optNozeichiAddressInyoMotoKbn0"
        Me.optNozeichiAddressInyoMotoKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNozeichiAddressInyoMotoKbn0.TabIndex = 2
        Me.optNozeichiAddressInyoMotoKbn0.Text = "納税者住所"
        '
        'lblNozeichiAddressInyoMoto
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressInyoMoto.Appearance = Appearance31
        Me.lblNozeichiAddressInyoMoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddressInyoMoto.Location = New System.Drawing.Point(5, 3)
        Me.lblNozeichiAddressInyoMoto.Name = "lblNozeichiAddressInyoMoto"
        Me.lblNozeichiAddressInyoMoto.Size = New System.Drawing.Size(119, 20)
        Me.lblNozeichiAddressInyoMoto.TabIndex = 834
        Me.lblNozeichiAddressInyoMoto.Text = "納税地引用元："
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(102, 80)
        Me.txtNozeichiAddress2.MaxHistoryCount = 0
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress2.TabIndex = 4
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaName
        '
        Me.txtDaihyoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaName.Location = New System.Drawing.Point(102, 247)
        Me.txtDaihyoshaName.MaxHistoryCount = 0
        Me.txtDaihyoshaName.MaxLength = 30
        Me.txtDaihyoshaName.Name = "txtDaihyoshaName"
        Me.txtDaihyoshaName.ReadOnly = True
        Me.txtDaihyoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaName.Size = New System.Drawing.Size(256, 21)
        Me.txtDaihyoshaName.TabIndex = 10
        Me.txtDaihyoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaFrigana
        '
        Me.txtDaihyoshaFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaFrigana.Location = New System.Drawing.Point(102, 222)
        Me.txtDaihyoshaFrigana.MaxHistoryCount = 0
        Me.txtDaihyoshaFrigana.MaxLength = 30
        Me.txtDaihyoshaFrigana.Name = "txtDaihyoshaFrigana"
        Me.txtDaihyoshaFrigana.ReadOnly = True
        Me.txtDaihyoshaFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaFrigana.Size = New System.Drawing.Size(256, 19)
        Me.txtDaihyoshaFrigana.TabIndex = 11
        Me.txtDaihyoshaFrigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYago
        '
        Me.txtYago.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtYago.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYago.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYago.Location = New System.Drawing.Point(102, 156)
        Me.txtYago.MaxHistoryCount = 0
        Me.txtYago.MaxLength = 40
        Me.txtYago.Name = "txtYago"
        Me.txtYago.ReadOnly = True
        Me.txtYago.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYago.Size = New System.Drawing.Size(332, 21)
        Me.txtYago.TabIndex = 6
        Me.txtYago.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYago.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYagoFurigana
        '
        Me.txtYagoFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtYagoFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYagoFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtYagoFurigana.Location = New System.Drawing.Point(102, 131)
        Me.txtYagoFurigana.MaxHistoryCount = 0
        Me.txtYagoFurigana.MaxLength = 40
        Me.txtYagoFurigana.Name = "txtYagoFurigana"
        Me.txtYagoFurigana.ReadOnly = True
        Me.txtYagoFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYagoFurigana.Size = New System.Drawing.Size(332, 19)
        Me.txtYagoFurigana.TabIndex = 7
        Me.txtYagoFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYagoFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(102, 60)
        Me.txtNozeichiAddress1.MaxHistoryCount = 0
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress1.TabIndex = 3
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeimuShochoName
        '
        Me.txtZeimuShochoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimuShochoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimuShochoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimuShochoName.Location = New System.Drawing.Point(102, 7)
        Me.txtZeimuShochoName.MaxHistoryCount = 0
        Me.txtZeimuShochoName.MaxLength = 24
        Me.txtZeimuShochoName.Name = "txtZeimuShochoName"
        Me.txtZeimuShochoName.ReadOnly = True
        Me.txtZeimuShochoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeimuShochoName.Size = New System.Drawing.Size(198, 22)
        Me.txtZeimuShochoName.TabIndex = 0
        Me.txtZeimuShochoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimuShochoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine3.Location = New System.Drawing.Point(95, 244)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine3.TabIndex = 884
        Me.JalnorexLine3.TabStop = False
        '
        'lblDaihyoshaName2
        '
        Appearance32.BorderColor = System.Drawing.Color.Black
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Bottom"
        Me.lblDaihyoshaName2.Appearance = Appearance32
        Me.lblDaihyoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    End Sub

End Class
