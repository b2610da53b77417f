Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblRangaiUpper1
        '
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
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.KakomiUpper
        Me.JalnorexLine52.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(469, 25)
        Me.JalnorexLine52.TabIndex = 1
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.KakomiUpper
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(563, 53)
        Me.JalnorexLine53.TabIndex = 0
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
        Me.pnlRangaiLower.Location = New System.Drawing.Point(8, 1287)
        Me.pnlRangaiLower.Name = "pnlRangaiLower"
        Me.pnlRangaiLower.Size = New System.Drawing.Size(496, 56)
        Me.pnlRangaiLower.TabIndex = 9
        '
        'txtRangaiLower2
        '
        Me.txtRangaiLower2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower2.Location = New System.Drawing.Point(323, 30)
        Me.txtRangaiLower2.MaxLength = 19
        Me.txtRangaiLower2.Name = "txtRangaiLower2"
        Me.txtRangaiLower2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiLower2.Size = New System.Drawing.Size(165, 21)
        Me.txtRangaiLower2.TabIndex = 1
        '
        'lblRangaiLower2
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = Appearance3
        Me.lblRangaiLower2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.KakomiUpper
        Me.JalnorexLine50.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine50.TabIndex = 1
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
        Me.txtRangaiLower1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiLower1.Size = New System.Drawing.Size(389, 21)
        Me.txtRangaiLower1.TabIndex = 0
        '
        'lblRangaiLower1
        '
        Appearance53.BorderColor = System.Drawing.Color.Black
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = Appearance53
        Me.lblRangaiLower1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.KakomiUpper
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.KakomiUpper
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(491, 53)
        Me.JalnorexLine49.TabIndex = 6
        Me.JalnorexLine49.TabStop = False
        '
        'pnlNozeiInfo
        '
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiTel)
        Me.pnlNozeiInfo.Controls.Add(Me.pnlNozeichiAddressInyoMoto)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlNozeiInfo.Controls.Add(Me.txtKeiriTantoshaName)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaName)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaNameFrigana)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYago)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYagoFurigana)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlNozeiInfo.Controls.Add(Me.txtZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKeiriTantoshaName1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKeiriTantoshaName2)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine3)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName1)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine1)
        Me.pnlNozeiInfo.Controls.Add(Me.AliasLabel2)
        Me.pnlNozeiInfo.Controls.Add(Me.AliasLabel1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichiTel)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine2)
        Me.pnlNozeiInfo.Location = New System.Drawing.Point(8, 83)
        Me.pnlNozeiInfo.Name = "pnlNozeiInfo"
        Me.pnlNozeiInfo.Size = New System.Drawing.Size(453, 277)
        Me.pnlNozeiInfo.TabIndex = 2
        '
        'txtNozeichiTel
        '
        Me.txtNozeichiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNozeichiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiTel.Format = New GrapeCity.Win.Input.MaskFormat("\D{2,5}-\D{1,4}-\D{4}", "", "")
        Me.txtNozeichiTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNozeichiTel.Location = New System.Drawing.Point(305, 106)
        Me.txtNozeichiTel.Name = "txtNozeichiTel"
        Me.txtNozeichiTel.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNozeichiTel.ReadOnly = True
        Me.txtNozeichiTel.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiTel.Size = New System.Drawing.Size(130, 21)
        Me.txtNozeichiTel.TabIndex = 4
        Me.txtNozeichiTel.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeichiTel.UseOverWriteLiteralColor = System.Drawing.SystemColors.WindowText
        Me.txtNozeichiTel.Value = ""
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
        Me.pnlNozeichiAddressInyoMoto.TabIndex = 1
        '
        'optNozeichiAddressInyoMotoKbn1
        '
        Me.optNozeichiAddressInyoMotoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn1.Location = New System.Drawing.Point(108, 3)
        Me.optNozeichiAddressInyoMotoKbn1.Name = "optNozeichiAddressInyoMotoKbn1"
        Me.optNozeichiAddressInyoMotoKbn1.Size = New System.Drawing.Size(112, 20)
        Me.optNozeichiAddressInyoMotoKbn1.TabIndex = 0
        Me.optNozeichiAddressInyoMotoKbn1.Text = "事業所所在地"
        '
        'optNozeichiAddressInyoMotoKbn0
        '
        Me.optNozeichiAddressInyoMotoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn0.Location = New System.Drawing.Point(225, 3)
        Me.optNozeichiAddressInyoMotoKbn0.Name = "optNozeichiAddressInyoMotoKbn0"
        Me.optNozeichiAddressInyoMotoKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNozeichiAddressInyoMotoKbn0.TabIndex = 1
        Me.optNozeichiAddressInyoMotoKbn0.Text = "納税者住所"
        '
        'lblNozeichiAddressInyoMoto
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressInyoMoto.Appearance = Appearance54
        Me.lblNozeichiAddressInyoMoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddressInyoMoto.Location = New System.Drawing.Point(5, 3)
        Me.lblNozeichiAddressInyoMoto.Name = "lblNozeichiAddressInyoMoto"
        Me.lblNozeichiAddressInyoMoto.Size = New System.Drawing.Size(119, 20)
        Me.lblNozeichiAddressInyoMoto.TabIndex = 834
        Me.lblNozeichiAddressInyoMoto.Text = "納税地引用元："
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(102, 80)
        Me.txtNozeichiAddress2.MaxHistoryCount = 0
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress2.TabIndex = 3
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKeiriTantoshaName
        '
        Me.txtKeiriTantoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriTantoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriTantoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKeiriTantoshaName.Location = New System.Drawing.Point(102, 242)
        Me.txtKeiriTantoshaName.MaxHistoryCount = 0
        Me.txtKeiriTantoshaName.MaxLength = 30
        Me.txtKeiriTantoshaName.Name = "txtKeiriTantoshaName"
        Me.txtKeiriTantoshaName.ReadOnly = True
        Me.txtKeiriTantoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriTantoshaName.Size = New System.Drawing.Size(256, 22)
        Me.txtKeiriTantoshaName.TabIndex = 9
        Me.txtKeiriTantoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKeiriTantoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaName
        '
        Me.txtDaihyoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaName.Location = New System.Drawing.Point(102, 208)
        Me.txtDaihyoshaName.MaxHistoryCount = 0
        Me.txtDaihyoshaName.MaxLength = 30
        Me.txtDaihyoshaName.Name = "txtDaihyoshaName"
        Me.txtDaihyoshaName.ReadOnly = True
        Me.txtDaihyoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaName.Size = New System.Drawing.Size(256, 21)
        Me.txtDaihyoshaName.TabIndex = 7
        Me.txtDaihyoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaNameFrigana
        '
        Me.txtDaihyoshaNameFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaNameFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaNameFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaNameFrigana.Location = New System.Drawing.Point(102, 183)
        Me.txtDaihyoshaNameFrigana.MaxHistoryCount = 0
        Me.txtDaihyoshaNameFrigana.MaxLength = 30
        Me.txtDaihyoshaNameFrigana.Name = "txtDaihyoshaNameFrigana"
        Me.txtDaihyoshaNameFrigana.ReadOnly = True
        Me.txtDaihyoshaNameFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaNameFrigana.Size = New System.Drawing.Size(256, 19)
        Me.txtDaihyoshaNameFrigana.TabIndex = 8
        Me.txtDaihyoshaNameFrigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaNameFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYago
        '
        Me.txtYago.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYago.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYago.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYago.Location = New System.Drawing.Point(102, 156)
        Me.txtYago.MaxHistoryCount = 0
        Me.txtYago.MaxLength = 40
        Me.txtYago.Name = "txtYago"
        Me.txtYago.ReadOnly = True
        Me.txtYago.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYago.Size = New System.Drawing.Size(332, 21)
        Me.txtYago.TabIndex = 5
        Me.txtYago.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYago.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYagoFurigana
        '
        Me.txtYagoFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYagoFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYagoFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtYagoFurigana.Location = New System.Drawing.Point(102, 131)
        Me.txtYagoFurigana.MaxHistoryCount = 0
        Me.txtYagoFurigana.MaxLength = 40
        Me.txtYagoFurigana.Name = "txtYagoFurigana"
        Me.txtYagoFurigana.ReadOnly = True
        Me.txtYagoFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYagoFurigana.Size = New System.Drawing.Size(332, 19)
        Me.txtYagoFurigana.TabIndex = 6
        Me.txtYagoFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYagoFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(102, 60)
        Me.txtNozeichiAddress1.MaxHistoryCount = 0
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress1.TabIndex = 2
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeimuShochoName
        '
        Me.txtZeimuShochoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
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
        'lblKeiriTantoshaName1
        '
        Appearance55.BorderColor = System.Drawing.Color.Black
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoshaName1.Appearance = Appearance55
        Me.lblKeiriTantoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblKeiriTantoshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriTantoshaName1.JustifyPaddingLeft = 10
        Me.lblKeiriTantoshaName1.JustifyPaddingRight = 10
        Me.lblKeiriTantoshaName1.Location = New System.Drawing.Point(5, 232)
        Me.lblKeiriTantoshaName1.Name = "lblKeiriTantoshaName1"
        Me.lblKeiriTantoshaName1.Size = New System.Drawing.Size(91, 40)
        Me.lblKeiriTantoshaName1.TabIndex = 889
        Me.lblKeiriTantoshaName1.Text = "経理担当者氏　　　名"
        '
        'lblKeiriTantoshaName2
        '
        Appearance57.BorderColor = System.Drawing.Color.Black
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoshaName2.Appearance = Appearance57
        Me.lblKeiriTantoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblKeiriTantoshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriTantoshaName2.Location = New System.Drawing.Point(95, 232)
        Me.lblKeiriTantoshaName2.Name = "lblKeiriTantoshaName2"
        Me.lblKeiriTantoshaName2.Size = New System.Drawing.Size(353, 40)
        Me.lblKeiriTantoshaName2.TabIndex = 887
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine3.Location = New System.Drawing.Point(95, 204)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine3.TabIndex = 884
        Me.JalnorexLine3.TabStop = False
        '
        'lblDaihyoshaName2
        '
        Appearance58.BorderColor = System.Drawing.Color.Black
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Bottom"
        Me.lblDaihyoshaName2.Appearance = Appearance58
        Me.lblDaihyoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblDaihyoshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName2.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName2.JustifyPaddingRight = 10
        Me.lblDaihyoshaName2.Location = New System.Drawing.Point(95, 180)
        Me.lblDaihyoshaName2.Name = "lblDaihyoshaName2"
        Me.lblDaihyoshaName2.Size = New System.Drawing.Size(353, 53)
        Me.lblDaihyoshaName2.TabIndex = 883
        '
        'lblDaihyoshaName1
        '
        Appearance59.BorderColor = System.Drawing.Color.Black
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName1.Appearance = Appearance59
        Me.lblDaihyoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblDaihyoshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName1.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName1.JustifyPaddingRight = 10
        Me.lblDaihyoshaName1.Location = New System.Drawing.Point(5, 180)
        Me.lblDaihyoshaName1.Name = "lblDaihyoshaName1"
        Me.lblDaihyoshaName1.Size = New System.Drawing.Size(91, 53)
        Me.lblDaihyoshaName1.TabIndex = 882
        Me.lblDaihyoshaName1.Text = "(フリガナ)代表者氏名又 は 氏名"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Center
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 152)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        '
        'AliasLabel2
        '
        Appearance60.BorderColor = System.Drawing.Color.Black
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Bottom"
        Me.AliasLabel2.Appearance = Appearance60
        Me.AliasLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AliasLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AliasLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AliasLabel2.JustifyPaddingLeft = 10
        Me.AliasLabel2.JustifyPaddingRight = 10
        Me.AliasLabel2.Location = New System.Drawing.Point(95, 128)
        Me.AliasLabel2.Name = "lblYago2"
        Me.AliasLabel2.Size = New System.Drawing.Size(353, 53)
        Me.AliasLabel2.TabIndex = 878
        '
        'AliasLabel1
        '
        Appearance61.BorderColor = System.Drawing.Color.Black
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.AliasLabel1.Appearance = Appearance61
        Me.AliasLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AliasLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AliasLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AliasLabel1.JustifyPaddingLeft = 10
        Me.AliasLabel1.JustifyPaddingRight = 10
        Me.AliasLabel1.Location = New System.Drawing.Point(5, 128)
        Me.AliasLabel1.Name = "lblYago1"
        Me.AliasLabel1.Size = New System.Drawing.Size(91, 53)
        Me.AliasLabel1.TabIndex = 877
        Me.AliasLabel1.Text = "(フリガナ)名　　　称又 は 屋号"
        '
        'lblNozeichiTel
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel.Appearance = Appearance62
        Me.lblNozeichiTel.AutoSize = True
        Me.lblNozeichiTel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiTel.Location = New System.Drawing.Point(231, 109)
        Me.lblNozeichiTel.Name = "lblNozeichiTel"
        Me.lblNozeichiTel.Size = New System.Drawing.Size(75, 17)
        Me.lblNozeichiTel.TabIndex = 874
        Me.lblNozeichiTel.Text = "(電話番号"
        '
        'lblNozeichi2
        '
        Appearance63.BorderColor = System.Drawing.Color.Black
        Appearance63.TextHAlignAsString = "Right"
        Appearance63.TextVAlignAsString = "Bottom"
        Me.lblNozeichi2.Appearance = Appearance63
        Me.lblNozeichi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblNozeichi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichi2.JustifyPaddingLeft = 10
        Me.lblNozeichi2.JustifyPaddingRight = 10
        Me.lblNozeichi2.Location = New System.Drawing.Point(95, 32)
        Me.lblNozeichi2.Name = "lblNozeichi2"
        Me.lblNozeichi2.Size = New System.Drawing.Size(353, 97)
        Me.lblNozeichi2.TabIndex = 873
        Me.lblNozeichi2.Text = ")"
        '
        'lblNozeichi1
        '
        Appearance64.BorderColor = System.Drawing.Color.Black
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblNozeichi1.Appearance = Appearance64
        Me.lblNozeichi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblNozeichi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichi1.JustifyPaddingLeft = 10
        Me.lblNozeichi1.JustifyPaddingRight = 10
        Me.lblNozeichi1.Location = New System.Drawing.Point(5, 32)
        Me.lblNozeichi1.Name = "lblNozeichi1"
        Me.lblNozeichi1.Size = New System.Drawing.Size(91, 97)
        Me.lblNozeichi1.TabIndex = 866
        Me.lblNozeichi1.Text = "納　税　地"
        '
        'lblZeimuShochoName
        '
        Appearance65.BorderColor = System.Drawing.Color.Black
        Appearance65.TextHAlignAsString = "Right"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblZeimuShochoName.Appearance = Appearance65
        Me.lblZeimuShochoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimuShochoName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblZeimuShochoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimuShochoName.Location = New System.Drawing.Point(5, 3)
        Me.lblZeimuShochoName.Name = "lblZeimuShochoName"
        Me.lblZeimuShochoName.Size = New System.Drawing.Size(443, 30)
        Me.lblZeimuShochoName.TabIndex = 865
        Me.lblZeimuShochoName.Text = "税務署長殿"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.KakomiUpper
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(447, 273)
        Me.JalnorexLine2.TabIndex = 2
        Me.JalnorexLine2.TabStop = False
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.cboShinkokusho)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan3)
    End Sub

End Class
