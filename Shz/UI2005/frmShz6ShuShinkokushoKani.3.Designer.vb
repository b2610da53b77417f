Partial Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtRangaiUpper1
        '
        Me.txtRangaiUpper1.Size = New System.Drawing.Size(461, 21)
        Me.txtRangaiUpper1.TabIndex = 0
        '
        'lblRangaiUpper1
        '
        appearance1.BorderColor = System.Drawing.Color.Black
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblRangaiUpper1.Appearance = appearance1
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
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = appearance2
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
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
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
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = appearance3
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
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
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
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago1)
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
        Me.txtNozeichiTel.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        appearance4.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressInyoMoto.Appearance = appearance4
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
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        Me.txtKeiriTantoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        Me.txtDaihyoshaNameFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        Me.txtYago.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        Me.txtYagoFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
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
        Me.txtZeimuShochoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblKeiriTantoshaName1
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoshaName1.Appearance = appearance5
        Me.lblKeiriTantoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Right"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoshaName2.Appearance = appearance6
        Me.lblKeiriTantoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeiriTantoshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriTantoshaName2.Location = New System.Drawing.Point(95, 232)
        Me.lblKeiriTantoshaName2.Name = "lblKeiriTantoshaName2"
        Me.lblKeiriTantoshaName2.Size = New System.Drawing.Size(353, 40)
        Me.lblKeiriTantoshaName2.TabIndex = 887
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NoLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(95, 204)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine3.TabIndex = 884
        Me.JalnorexLine3.TabStop = False
        '
        'lblDaihyoshaName2
        '
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Right"
        appearance7.TextVAlignAsString = "Bottom"
        Me.lblDaihyoshaName2.Appearance = appearance7
        Me.lblDaihyoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName1.Appearance = appearance8
        Me.lblDaihyoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NoLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 152)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        '
        'lblYago2
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Right"
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblYago2.Appearance = appearance9
        Me.lblYago2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago2.JustifyPaddingLeft = 10
        Me.lblYago2.JustifyPaddingRight = 10
        Me.lblYago2.Location = New System.Drawing.Point(95, 128)
        Me.lblYago2.Name = "lblYago2"
        Me.lblYago2.Size = New System.Drawing.Size(353, 53)
        Me.lblYago2.TabIndex = 878
        '
        'lblYago1
        '
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblYago1.Appearance = appearance10
        Me.lblYago1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago1.JustifyPaddingLeft = 10
        Me.lblYago1.JustifyPaddingRight = 10
        Me.lblYago1.Location = New System.Drawing.Point(5, 128)
        Me.lblYago1.Name = "lblYago1"
        Me.lblYago1.Size = New System.Drawing.Size(91, 53)
        Me.lblYago1.TabIndex = 877
        Me.lblYago1.Text = "(フリガナ)名　　　称又 は 屋号"
        '
        'lblNozeichiTel
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel.Appearance = appearance11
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
        appearance12.BorderColor = System.Drawing.Color.Black
        appearance12.TextHAlignAsString = "Right"
        appearance12.TextVAlignAsString = "Bottom"
        Me.lblNozeichi2.Appearance = appearance12
        Me.lblNozeichi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        appearance13.BorderColor = System.Drawing.Color.Black
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblNozeichi1.Appearance = appearance13
        Me.lblNozeichi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        appearance14.BorderColor = System.Drawing.Color.Black
        appearance14.TextHAlignAsString = "Right"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblZeimuShochoName.Appearance = appearance14
        Me.lblZeimuShochoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimuShochoName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine2.LineWidth = 2
    End Sub

End Class
