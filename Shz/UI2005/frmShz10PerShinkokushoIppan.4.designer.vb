Partial Class frmShz10PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtRangaiUpper1
        '
        Me.txtRangaiUpper1.Name = "txtRangaiUpper1"
        Me.txtRangaiUpper1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtRangaiUpper1.Size = New System.Drawing.Size(461, 21)
        Me.txtRangaiUpper1.TabIndex = 0
        '
        'lblRangaiUpper1
        '
        Appearance31.BorderColor = System.Drawing.Color.Black
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper1.Appearance = Appearance31
        Me.lblRangaiUpper1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiUpper1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiUpper1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine52.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine52.TabIndex = 1242
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(563, 53)
        Me.JalnorexLine53.TabIndex = 1339
        Me.JalnorexLine53.TabStop = False
        '
        'pnlRangaiLower
        '
        Me.pnlRangaiLower.Controls.Add(Me.txtRangaiLower2)
        Me.pnlRangaiLower.Controls.Add(Me.lblRangaiLower2)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine50)
        Me.pnlRangaiLower.Controls.Add(Me.txtRangaiLower1)
        Me.pnlRangaiLower.Controls.Add(Me.lblRangaiLower1)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine31)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine49)
        Me.pnlRangaiLower.Location = New System.Drawing.Point(8, 1319)
        Me.pnlRangaiLower.Name = "pnlRangaiLower"
        Me.pnlRangaiLower.Size = New System.Drawing.Size(496, 56)
        Me.pnlRangaiLower.TabIndex = 11
        '
        'txtRangaiLower2
        '
        Me.txtRangaiLower2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower2.Location = New System.Drawing.Point(323, 30)
        Me.txtRangaiLower2.MaxLength = 19
        Me.txtRangaiLower2.Name = "txtRangaiLower2"
        Me.txtRangaiLower2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtRangaiLower2.Size = New System.Drawing.Size(165, 21)
        Me.txtRangaiLower2.TabIndex = 1
        '
        'lblRangaiLower2
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = Appearance22
        Me.lblRangaiLower2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine50.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine50.TabIndex = 1245
        Me.JalnorexLine50.TabStop = False
        '
        'txtRangaiLower1
        '
        Me.txtRangaiLower1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower1.Location = New System.Drawing.Point(99, 6)
        Me.txtRangaiLower1.MaxLength = 48
        Me.txtRangaiLower1.Name = "txtRangaiLower1"
        Me.txtRangaiLower1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtRangaiLower1.Size = New System.Drawing.Size(389, 21)
        Me.txtRangaiLower1.TabIndex = 0
        '
        'lblRangaiLower1
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = Appearance3
        Me.lblRangaiLower1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(491, 53)
        Me.JalnorexLine49.TabIndex = 0
        Me.JalnorexLine49.TabStop = False
        '
        'pnlNozeiInfo
        '
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichiTel2)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiTel)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinNumberStatus)
        Me.pnlNozeiInfo.Controls.Add(Me.txtHojinNumber)
        Me.pnlNozeiInfo.Controls.Add(Me.lblHojinKojinNumberFuyou)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber3x2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber3x1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber1)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaName)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaFrigana)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine3)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKojinHojinNumber2)
        Me.pnlNozeiInfo.Controls.Add(Me.pnlNozeichiAddressInyoMoto)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYago)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYagoFurigana)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlNozeiInfo.Controls.Add(Me.txtZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichiTel1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine2)
        Me.pnlNozeiInfo.Location = New System.Drawing.Point(8, 130)
        Me.pnlNozeiInfo.Name = "pnlNozeiInfo"
        Me.pnlNozeiInfo.Size = New System.Drawing.Size(453, 276)
        Me.pnlNozeiInfo.TabIndex = 3
        '
        'lblNozeichiTel2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel2.Appearance = Appearance14
        Me.lblNozeichiTel2.AutoSize = True
        Me.lblNozeichiTel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiTel2.Location = New System.Drawing.Point(425, 107)
        Me.lblNozeichiTel2.Name = "lblNozeichiTel2"
        Me.lblNozeichiTel2.Size = New System.Drawing.Size(13, 17)
        Me.lblNozeichiTel2.TabIndex = 1405
        Me.lblNozeichiTel2.Text = ")"
        '
        'txtNozeichiTel
        '
        Me.txtNozeichiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtNozeichiTel.IsOverWrite = False
        Me.txtNozeichiTel.Location = New System.Drawing.Point(271, 105)
        Me.txtNozeichiTel.Name = "txtNozeichiTel"
        Me.txtNozeichiTel.Size = New System.Drawing.Size(153, 20)
        Me.txtNozeichiTel.TabIndex = 5
        Me.txtNozeichiTel.Tel = ""
        Me.txtNozeichiTel.Tel1 = ""
        Me.txtNozeichiTel.Tel2 = ""
        Me.txtNozeichiTel.Tel3 = ""
        Me.txtNozeichiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiTel.Value = ""
        '
        'lblKojinNumberStatus
        '
        Appearance13.BackColor = System.Drawing.Color.SkyBlue
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblKojinNumberStatus.Appearance = Appearance13
        Me.lblKojinNumberStatus.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinNumberStatus.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtHojinNumber.Location = New System.Drawing.Point(102, 189)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtHojinNumber.Size = New System.Drawing.Size(110, 21)
        Me.txtHojinNumber.TabIndex = 8
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojinKojinNumberFuyou
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHojinKojinNumberFuyou.Appearance = Appearance6
        Me.lblHojinKojinNumberFuyou.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinKojinNumberFuyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKojinNumberFuyou.JustifyPaddingLeft = 1
        Me.lblHojinKojinNumberFuyou.JustifyPaddingRight = 1
        Me.lblHojinKojinNumberFuyou.Location = New System.Drawing.Point(103, 190)
        Me.lblHojinKojinNumberFuyou.Name = "lblHojinKojinNumberFuyou"
        Me.lblHojinKojinNumberFuyou.Size = New System.Drawing.Size(329, 20)
        Me.lblHojinKojinNumberFuyou.TabIndex = 8
        '
        'lblKojinHojinNumber3x2
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblKojinHojinNumber3x2.Appearance = Appearance7
        Me.lblKojinHojinNumber3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber3x2.JustifyFull = True
        Me.lblKojinHojinNumber3x2.JustifyPaddingLeft = 5
        Me.lblKojinHojinNumber3x2.JustifyPaddingRight = 5
        Me.lblKojinHojinNumber3x2.Location = New System.Drawing.Point(6, 202)
        Me.lblKojinHojinNumber3x2.Name = "lblKojinHojinNumber3x2"
        Me.lblKojinHojinNumber3x2.Size = New System.Drawing.Size(88, 14)
        Me.lblKojinHojinNumber3x2.TabIndex = 1208
        Me.lblKojinHojinNumber3x2.Text = "又は法人番号"
        '
        'lblKojinHojinNumber3x1
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblKojinHojinNumber3x1.Appearance = Appearance9
        Me.lblKojinHojinNumber3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber3x1.JustifyFull = True
        Me.lblKojinHojinNumber3x1.JustifyPaddingLeft = 5
        Me.lblKojinHojinNumber3x1.JustifyPaddingRight = 5
        Me.lblKojinHojinNumber3x1.Location = New System.Drawing.Point(6, 184)
        Me.lblKojinHojinNumber3x1.Name = "lblKojinHojinNumber3x1"
        Me.lblKojinHojinNumber3x1.Size = New System.Drawing.Size(88, 18)
        Me.lblKojinHojinNumber3x1.TabIndex = 1207
        Me.lblKojinHojinNumber3x1.Text = "個人番号"
        '
        'lblKojinHojinNumber1
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKojinHojinNumber1.Appearance = Appearance11
        Me.lblKojinHojinNumber1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojinHojinNumber1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber1.JustifyPaddingLeft = 10
        Me.lblKojinHojinNumber1.JustifyPaddingRight = 10
        Me.lblKojinHojinNumber1.Location = New System.Drawing.Point(5, 180)
        Me.lblKojinHojinNumber1.Name = "lblKojinHojinNumber1"
        Me.lblKojinHojinNumber1.Size = New System.Drawing.Size(91, 40)
        Me.lblKojinHojinNumber1.TabIndex = 1206
        '
        'txtDaihyoshaName
        '
        Me.txtDaihyoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaName.Location = New System.Drawing.Point(102, 247)
        Me.txtDaihyoshaName.MaxHistoryCount = 0
        Me.txtDaihyoshaName.MaxLength = 30
        Me.txtDaihyoshaName.Name = "txtDaihyoshaName"
        Me.txtDaihyoshaName.ReadOnly = True
        Me.txtDaihyoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtDaihyoshaName.Size = New System.Drawing.Size(256, 21)
        Me.txtDaihyoshaName.TabIndex = 10
        Me.txtDaihyoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaFrigana
        '
        Me.txtDaihyoshaFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaFrigana.Location = New System.Drawing.Point(102, 222)
        Me.txtDaihyoshaFrigana.MaxHistoryCount = 0
        Me.txtDaihyoshaFrigana.MaxLength = 30
        Me.txtDaihyoshaFrigana.Name = "txtDaihyoshaFrigana"
        Me.txtDaihyoshaFrigana.ReadOnly = True
        Me.txtDaihyoshaFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtDaihyoshaFrigana.Size = New System.Drawing.Size(256, 19)
        Me.txtDaihyoshaFrigana.TabIndex = 11
        Me.txtDaihyoshaFrigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine3.Location = New System.Drawing.Point(95, 244)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine3.TabIndex = 1205
        Me.JalnorexLine3.TabStop = False
        '
        'lblDaihyoshaName2
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblDaihyoshaName2.Appearance = Appearance12
        Me.lblDaihyoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName2.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName2.JustifyPaddingRight = 10
        Me.lblDaihyoshaName2.Location = New System.Drawing.Point(95, 219)
        Me.lblDaihyoshaName2.Name = "lblDaihyoshaName2"
        Me.lblDaihyoshaName2.Size = New System.Drawing.Size(353, 53)
        Me.lblDaihyoshaName2.TabIndex = 1204
        '
        'lblDaihyoshaName1
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName1.Appearance = Appearance8
        Me.lblDaihyoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName1.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName1.JustifyPaddingRight = 10
        Me.lblDaihyoshaName1.Location = New System.Drawing.Point(5, 219)
        Me.lblDaihyoshaName1.Name = "lblDaihyoshaName1"
        Me.lblDaihyoshaName1.Size = New System.Drawing.Size(91, 53)
        Me.lblDaihyoshaName1.TabIndex = 1203
        Me.lblDaihyoshaName1.Text = "(フリガナ)代表者氏名又 は 氏名"
        '
        'lblKojinHojinNumber2
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblKojinHojinNumber2.Appearance = Appearance1
        Me.lblKojinHojinNumber2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinHojinNumber2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojinHojinNumber2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinHojinNumber2.JustifyPaddingLeft = 10
        Me.lblKojinHojinNumber2.JustifyPaddingRight = 10
        Me.lblKojinHojinNumber2.Location = New System.Drawing.Point(95, 180)
        Me.lblKojinHojinNumber2.Name = "lblKojinHojinNumber2"
        Me.lblKojinHojinNumber2.Size = New System.Drawing.Size(353, 40)
        Me.lblKojinHojinNumber2.TabIndex = 1209
        '
        'pnlNozeichiAddressInyoMoto
        '
        Me.pnlNozeichiAddressInyoMoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn0)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn1)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.lblNozeichiAddressInyoMoto)
        Me.pnlNozeichiAddressInyoMoto.Location = New System.Drawing.Point(102, 34)
        Me.pnlNozeichiAddressInyoMoto.Name = "pnlNozeichiAddressInyoMoto"
        Me.pnlNozeichiAddressInyoMoto.Size = New System.Drawing.Size(332, 24)
        Me.pnlNozeichiAddressInyoMoto.TabIndex = 1
        '
        'optNozeichiAddressInyoMotoKbn0
        '
        Me.optNozeichiAddressInyoMotoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn0.Location = New System.Drawing.Point(225, 3)
        Me.optNozeichiAddressInyoMotoKbn0.Name = "optNozeichiAddressInyoMotoKbn0"
        Me.optNozeichiAddressInyoMotoKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNozeichiAddressInyoMotoKbn0.TabIndex = 2
        Me.optNozeichiAddressInyoMotoKbn0.Text = "納税者住所"
        '
        'optNozeichiAddressInyoMotoKbn1
        '
        Me.optNozeichiAddressInyoMotoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn1.Location = New System.Drawing.Point(108, 3)
        Me.optNozeichiAddressInyoMotoKbn1.Name = "optNozeichiAddressInyoMotoKbn1"
        Me.optNozeichiAddressInyoMotoKbn1.Size = New System.Drawing.Size(112, 20)
        Me.optNozeichiAddressInyoMotoKbn1.TabIndex = 1
        Me.optNozeichiAddressInyoMotoKbn1.Text = "事業所所在地"
        '
        'lblNozeichiAddressInyoMoto
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressInyoMoto.Appearance = Appearance2
        Me.lblNozeichiAddressInyoMoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddressInyoMoto.Location = New System.Drawing.Point(5, 3)
        Me.lblNozeichiAddressInyoMoto.Name = "lblNozeichiAddressInyoMoto"
        Me.lblNozeichiAddressInyoMoto.Size = New System.Drawing.Size(119, 20)
        Me.lblNozeichiAddressInyoMoto.TabIndex = 834
        Me.lblNozeichiAddressInyoMoto.Text = "納税地引用元："
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(102, 80)
        Me.txtNozeichiAddress2.MaxHistoryCount = 0
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress2.TabIndex = 4
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYago
        '
        Me.txtYago.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtYago.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYago.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYago.Location = New System.Drawing.Point(102, 156)
        Me.txtYago.MaxHistoryCount = 0
        Me.txtYago.MaxLength = 40
        Me.txtYago.Name = "txtYago"
        Me.txtYago.ReadOnly = True
        Me.txtYago.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtYago.Size = New System.Drawing.Size(332, 21)
        Me.txtYago.TabIndex = 6
        Me.txtYago.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYago.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYagoFurigana
        '
        Me.txtYagoFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtYagoFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYagoFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtYagoFurigana.Location = New System.Drawing.Point(102, 131)
        Me.txtYagoFurigana.MaxHistoryCount = 0
        Me.txtYagoFurigana.MaxLength = 40
        Me.txtYagoFurigana.Name = "txtYagoFurigana"
        Me.txtYagoFurigana.ReadOnly = True
        Me.txtYagoFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtYagoFurigana.Size = New System.Drawing.Size(332, 19)
        Me.txtYagoFurigana.TabIndex = 7
        Me.txtYagoFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYagoFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(102, 60)
        Me.txtNozeichiAddress1.MaxHistoryCount = 0
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress1.TabIndex = 3
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeimuShochoName
        '
        Me.txtZeimuShochoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimuShochoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimuShochoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimuShochoName.Location = New System.Drawing.Point(102, 7)
        Me.txtZeimuShochoName.MaxHistoryCount = 0
        Me.txtZeimuShochoName.MaxLength = 24
        Me.txtZeimuShochoName.Name = "txtZeimuShochoName"
        Me.txtZeimuShochoName.ReadOnly = True
        Me.txtZeimuShochoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtZeimuShochoName.Size = New System.Drawing.Size(198, 22)
        Me.txtZeimuShochoName.TabIndex = 0
        Me.txtZeimuShochoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimuShochoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 152)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(351, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        '
        'lblYago2
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Bottom"
        Me.lblYago2.Appearance = Appearance20
        Me.lblYago2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago2.JustifyPaddingLeft = 10
        Me.lblYago2.JustifyPaddingRight = 10
        Me.lblYago2.Location = New System.Drawing.Point(95, 128)
        Me.lblYago2.Name = "lblYago2"
        Me.lblYago2.Size = New System.Drawing.Size(353, 53)
        Me.lblYago2.TabIndex = 878
        '
        'lblYago1
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblYago1.Appearance = Appearance15
        Me.lblYago1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.[Regular], System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago1.JustifyPaddingLeft = 10
        Me.lblYago1.JustifyPaddingRight = 10
    End Sub

End Class
