Partial Public Class frmShzShinkokushoKani
    Inherits Global.Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '''<summary>
    ''' required method for designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexPanel6.Controls.Add(Me.lblRangaiLower1)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLine31)
        Me.JalnorexPanel6.Controls.Add(Me.JalnorexLine49)
        Me.JalnorexPanel6.Location = New System.Drawing.Point(8, 1269)
        Me.JalnorexPanel6.Name = "JalnorexPanel6"
        Me.JalnorexPanel6.Size = New System.Drawing.Size(496, 56)
        Me.JalnorexPanel6.TabIndex = 9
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
        Appearance74.BorderColor = System.Drawing.Color.Black
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = Appearance74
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
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Four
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
        Appearance75.BorderColor = System.Drawing.Color.Black
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = Appearance75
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
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Four
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Four
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(491, 53)
        Me.JalnorexLine49.TabIndex = 6
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Controls.Add(Me.txtTelNo2)
        Me.JalnorexPanel1.Controls.Add(Me.pnlNozeichiAddressInyoMoto)
        Me.JalnorexPanel1.Controls.Add(Me.txtNozeiti2)
        Me.JalnorexPanel1.Controls.Add(Me.txtKeiriTantoSimei)
        Me.JalnorexPanel1.Controls.Add(Me.txtDaihyoSimei)
        Me.JalnorexPanel1.Controls.Add(Me.txtDaihyoSimeiFrigana)
        Me.JalnorexPanel1.Controls.Add(Me.txtMeisho)
        Me.JalnorexPanel1.Controls.Add(Me.txtMeishoFrigana)
        Me.JalnorexPanel1.Controls.Add(Me.txtNozeiti1)
        Me.JalnorexPanel1.Controls.Add(Me.txtZeimusyotyoName)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeiriTantoSimei1)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLabel3)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine3)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLabel2)
        Me.JalnorexPanel1.Controls.Add(Me.lblDaihyoSimei1)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine1)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLabel1)
        Me.JalnorexPanel1.Controls.Add(Me.lblMeisho1)
        Me.JalnorexPanel1.Controls.Add(Me.lblTelNo1)
        Me.JalnorexPanel1.Controls.Add(Me.lblNozeiti2)
        Me.JalnorexPanel1.Controls.Add(Me.lblNozeiti1)
        Me.JalnorexPanel1.Controls.Add(Me.lblZeimusyotyoName)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine2)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(8, 83)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(453, 270)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'txtTelNo2
        '
        Me.txtTelNo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTelNo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo2.Format = New GrapeCity.Win.Input.MaskFormat("\D{2,5}-\D{1,4}-\D{4}", "", "")
        Me.txtTelNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTelNo2.Location = New System.Drawing.Point(305, 106)
        Me.txtTelNo2.Name = "txtTelNo2"
        Me.txtTelNo2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtTelNo2.ReadOnly = True
        Me.txtTelNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTelNo2.Size = New System.Drawing.Size(130, 21)
        Me.txtTelNo2.TabIndex = 4
        Me.txtTelNo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTelNo2.UseOverWriteLiteralColor = System.Drawing.SystemColors.WindowText
        Me.txtTelNo2.Value = ""
        '
        'pnlNozeichiAddressInyoMoto
        '
        Me.pnlNozeichiAddressInyoMoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optJigyoAddress)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeiAddress)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.lblNozeichiAddressInyoMoto)
        Me.pnlNozeichiAddressInyoMoto.Location = New System.Drawing.Point(102, 34)
        Me.pnlNozeichiAddressInyoMoto.Name = "pnlNozeichiAddressInyoMoto"
        Me.pnlNozeichiAddressInyoMoto.Size = New System.Drawing.Size(332, 24)
        Me.pnlNozeichiAddressInyoMoto.TabIndex = 1
        '
        'optJigyoAddress
        '
        Me.optJigyoAddress.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optJigyoAddress.Location = New System.Drawing.Point(108, 3)
        Me.optJigyoAddress.Name = "optJigyoAddress"
        Me.optJigyoAddress.Size = New System.Drawing.Size(112, 20)
        Me.optJigyoAddress.TabIndex = 0
        Me.optJigyoAddress.Text = "事業所所在地"
        '
        'optNozeiAddress
        '
        Me.optNozeiAddress.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeiAddress.Location = New System.Drawing.Point(225, 3)
        Me.optNozeiAddress.Name = "optNozeiAddress"
        Me.optNozeiAddress.Size = New System.Drawing.Size(96, 20)
        Me.optNozeiAddress.TabIndex = 1
        Me.optNozeiAddress.Text = "納税者住所"
        '
        'lblNozeichiAddressInyoMoto
        '
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressInyoMoto.Appearance = Appearance76
        Me.lblNozeichiAddressInyoMoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddressInyoMoto.Location = New System.Drawing.Point(5, 3)
        Me.lblNozeichiAddressInyoMoto.Name = "lblNozeichiAddressInyoMoto"
        Me.lblNozeichiAddressInyoMoto.Size = New System.Drawing.Size(119, 20)
        Me.lblNozeichiAddressInyoMoto.TabIndex = 834
        Me.lblNozeichiAddressInyoMoto.Text = "納税地引用元："
        '
        'txtNozeiti2
        '
        Me.txtNozeiti2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiti2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeiti2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeiti2.Location = New System.Drawing.Point(102, 80)
        Me.txtNozeiti2.MaxHistoryCount = 0
        Me.txtNozeiti2.MaxLength = 40
        Me.txtNozeiti2.Name = "txtNozeiti2"
        Me.txtNozeiti2.ReadOnly = True
        Me.txtNozeiti2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiti2.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeiti2.TabIndex = 3
        Me.txtNozeiti2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeiti2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKeiriTantoSimei
        '
        Me.txtKeiriTantoSimei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriTantoSimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriTantoSimei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKeiriTantoSimei.Location = New System.Drawing.Point(102, 235)
        Me.txtKeiriTantoSimei.MaxHistoryCount = 0
        Me.txtKeiriTantoSimei.MaxLength = 30
        Me.txtKeiriTantoSimei.Name = "txtKeiriTantoSimei"
        Me.txtKeiriTantoSimei.ReadOnly = True
        Me.txtKeiriTantoSimei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriTantoSimei.Size = New System.Drawing.Size(256, 22)
        Me.txtKeiriTantoSimei.TabIndex = 9
        Me.txtKeiriTantoSimei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKeiriTantoSimei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtDaihyoSimei
        '
        Me.txtDaihyoSimei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoSimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoSimei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoSimei.Location = New System.Drawing.Point(102, 202)
        Me.txtDaihyoSimei.MaxHistoryCount = 0
        Me.txtDaihyoSimei.MaxLength = 30
        Me.txtDaihyoSimei.Name = "txtDaihyoSimei"
        Me.txtDaihyoSimei.ReadOnly = True
        Me.txtDaihyoSimei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoSimei.Size = New System.Drawing.Size(256, 21)
        Me.txtDaihyoSimei.TabIndex = 7
        Me.txtDaihyoSimei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoSimei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtDaihyoSimeiFrigana
        '
        Me.txtDaihyoSimeiFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoSimeiFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoSimeiFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoSimeiFrigana.Location = New System.Drawing.Point(102, 180)
        Me.txtDaihyoSimeiFrigana.MaxHistoryCount = 0
        Me.txtDaihyoSimeiFrigana.MaxLength = 30
        Me.txtDaihyoSimeiFrigana.Name = "txtDaihyoSimeiFrigana"
        Me.txtDaihyoSimeiFrigana.ReadOnly = True
        Me.txtDaihyoSimeiFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoSimeiFrigana.Size = New System.Drawing.Size(256, 16)
        Me.txtDaihyoSimeiFrigana.TabIndex = 8
        Me.txtDaihyoSimeiFrigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoSimeiFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtMeisho
        '
        Me.txtMeisho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeisho.Location = New System.Drawing.Point(102, 153)
        Me.txtMeisho.MaxHistoryCount = 0
        Me.txtMeisho.MaxLength = 40
        Me.txtMeisho.Name = "txtMeisho"
        Me.txtMeisho.ReadOnly = True
        Me.txtMeisho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMeisho.Size = New System.Drawing.Size(332, 21)
        Me.txtMeisho.TabIndex = 5
        Me.txtMeisho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtMeisho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtMeishoFrigana
        '
        Me.txtMeishoFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMeishoFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeishoFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMeishoFrigana.Location = New System.Drawing.Point(102, 131)
        Me.txtMeishoFrigana.MaxHistoryCount = 0
        Me.txtMeishoFrigana.MaxLength = 40
        Me.txtMeishoFrigana.Name = "txtMeishoFrigana"
        Me.txtMeishoFrigana.ReadOnly = True
        Me.txtMeishoFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMeishoFrigana.Size = New System.Drawing.Size(332, 16)
        Me.txtMeishoFrigana.TabIndex = 6
        Me.txtMeishoFrigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtMeishoFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtNozeiti1
        '
        Me.txtNozeiti1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiti1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeiti1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeiti1.Location = New System.Drawing.Point(102, 60)
        Me.txtNozeiti1.MaxHistoryCount = 0
        Me.txtNozeiti1.MaxLength = 40
        Me.txtNozeiti1.Name = "txtNozeiti1"
        Me.txtNozeiti1.ReadOnly = True
        Me.txtNozeiti1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiti1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeiti1.TabIndex = 2
        Me.txtNozeiti1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeiti1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtZeimusyotyoName
        '
        Me.txtZeimusyotyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimusyotyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimusyotyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimusyotyoName.Location = New System.Drawing.Point(102, 7)
        Me.txtZeimusyotyoName.MaxHistoryCount = 0
        Me.txtZeimusyotyoName.MaxLength = 24
        Me.txtZeimusyotyoName.Name = "txtZeimusyotyoName"
        Me.txtZeimusyotyoName.ReadOnly = True
        Me.txtZeimusyotyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeimusyotyoName.Size = New System.Drawing.Size(256, 22)
        Me.txtZeimusyotyoName.TabIndex = 0
        Me.txtZeimusyotyoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimusyotyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblKeiriTantoSimei1
        '
        Appearance77.BorderColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoSimei1.Appearance = Appearance77
        Me.lblKeiriTantoSimei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoSimei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeiriTantoSimei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriTantoSimei1.JustifyPaddingLeft = 10
        Me.lblKeiriTantoSimei1.JustifyPaddingRight = 10
        Me.lblKeiriTantoSimei1.Location = New System.Drawing.Point(5, 225)
        Me.lblKeiriTantoSimei1.Name = "lblKeiriTantoSimei1"
        Me.lblKeiriTantoSimei1.Size = New System.Drawing.Size(91, 40)
        Me.lblKeiriTantoSimei1.TabIndex = 889
        Me.lblKeiriTantoSimei1.Text = "経理担当者氏" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "名"
        '
        'JalnorexLabel3
        '
        Appearance78.BorderColor = System.Drawing.Color.Black
        Appearance78.TextHAlignAsString = "Right"
        Appearance78.TextVAlignAsString = "Middle"
        Me.JalnorexLabel3.Appearance = Appearance78
        Me.JalnorexLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel3.Location = New System.Drawing.Point(95, 225)
        Me.JalnorexLabel3.Name = "JalnorexLabel3"
        Me.JalnorexLabel3.Size = New System.Drawing.Size(353, 40)
        Me.JalnorexLabel3.TabIndex = 887
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.One
        Me.JalnorexLine3.Location = New System.Drawing.Point(95, 198)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine3.TabIndex = 884
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLabel2
        '
        Appearance79.BorderColor = System.Drawing.Color.Black
        Appearance79.TextHAlignAsString = "Right"
        Appearance79.TextVAlignAsString = "Bottom"
        Me.JalnorexLabel2.Appearance = Appearance79
        Me.JalnorexLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.JustifyPaddingLeft = 10
        Me.JalnorexLabel2.JustifyPaddingRight = 10
        Me.JalnorexLabel2.Location = New System.Drawing.Point(95, 177)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(353, 50)
        Me.JalnorexLabel2.TabIndex = 883
        '
        'lblDaihyoSimei1
        '
        Appearance80.BorderColor = System.Drawing.Color.Black
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblDaihyoSimei1.Appearance = Appearance80
        Me.lblDaihyoSimei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoSimei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoSimei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoSimei1.JustifyPaddingLeft = 10
        Me.lblDaihyoSimei1.JustifyPaddingRight = 10
        Me.lblDaihyoSimei1.Location = New System.Drawing.Point(5, 177)
        Me.lblDaihyoSimei1.Name = "lblDaihyoSimei1"
        Me.lblDaihyoSimei1.Size = New System.Drawing.Size(91, 50)
        Me.lblDaihyoSimei1.TabIndex = 882
        Me.lblDaihyoSimei1.Text = "(フリガナ)代表者氏名又 は 氏名"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.One
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 149)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLabel1
        '
        Appearance81.BorderColor = System.Drawing.Color.Black
        Appearance81.TextHAlignAsString = "Right"
        Appearance81.TextVAlignAsString = "Bottom"
        Me.JalnorexLabel1.Appearance = Appearance81
        Me.JalnorexLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.JustifyPaddingLeft = 10
        Me.JalnorexLabel1.JustifyPaddingRight = 10
        Me.JalnorexLabel1.Location = New System.Drawing.Point(95, 128)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(353, 50)
        Me.JalnorexLabel1.TabIndex = 878
        '
        'lblMeisho1
        '
        Appearance82.BorderColor = System.Drawing.Color.Black
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblMeisho1.Appearance = Appearance82
        Me.lblMeisho1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisho1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisho1.JustifyPaddingLeft = 10
        Me.lblMeisho1.JustifyPaddingRight = 10
        Me.lblMeisho1.Location = New System.Drawing.Point(5, 128)
        Me.lblMeisho1.Name = "lblMeisho1"
        Me.lblMeisho1.Size = New System.Drawing.Size(91, 50)
        Me.lblMeisho1.TabIndex = 877
        Me.lblMeisho1.Text = "(フリガナ)名" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "称又 は 屋号"
        '
        'lblTelNo1
        '
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Bottom"
        Me.lblTelNo1.Appearance = Appearance83
        Me.lblTelNo1.AutoSize = True
        Me.lblTelNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTelNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNo1.Location = New System.Drawing.Point(231, 109)
        Me.lblTelNo1.Name = "lblTelNo1"
        Me.lblTelNo1.Size = New System.Drawing.Size(75, 17)
        Me.lblTelNo1.TabIndex = 874
        Me.lblTelNo1.Text = "(電話番号"
        '
        'lblNozeiti2
        '
        Appearance84.BorderColor = System.Drawing.Color.Black
        Appearance84.TextHAlignAsString = "Right"
        Appearance84.TextVAlignAsString = "Bottom"
        Me.lblNozeiti2.Appearance = Appearance84
        Me.lblNozeiti2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeiti2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeiti2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeiti2.JustifyPaddingLeft = 10
        Me.lblNozeiti2.JustifyPaddingRight = 10
        Me.lblNozeiti2.Location = New System.Drawing.Point(95, 32)
        Me.lblNozeiti2.Name = "lblNozeiti2"
        Me.lblNozeiti2.Size = New System.Drawing.Size(353, 97)
        Me.lblNozeiti2.TabIndex = 873
        Me.lblNozeiti2.Text = ")"
        '
        'lblNozeiti1
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblNozeiti1.Appearance = Appearance85
        Me.lblNozeiti1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeiti1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeiti1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeiti1.JustifyPaddingLeft = 10
        Me.lblNozeiti1.JustifyPaddingRight = 10
        Me.lblNozeiti1.Location = New System.Drawing.Point(5, 32)
        Me.lblNozeiti1.Name = "lblNozeiti1"
        Me.lblNozeiti1.Size = New System.Drawing.Size(91, 97)
        Me.lblNozeiti1.TabIndex = 866
        Me.lblNozeiti1.Text = "納" & Global.Microsoft.VisualBasic.ChrW(12288) & "税" & Global.Microsoft.VisualBasic.ChrW(12288) & "地"
        '
        'lblZeimusyotyoName
        '
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Right"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblZeimusyotyoName.Appearance = Appearance86
        Me.lblZeimusyotyoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimusyotyoName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimusyotyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimusyotyoName.Location = New System.Drawing.Point(5, 3)
        Me.lblZeimusyotyoName.Name = "lblZeimusyotyoName"
        Me.lblZeimusyotyoName.Size = New System.Drawing.Size(443, 30)
        Me.lblZeimusyotyoName.TabIndex = 865
        Me.lblZeimusyotyoName.Text = "税務署長殿"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Four
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(447, 266)
        Me.JalnorexLine2.TabIndex = 2
        Me.JalnorexLine2.TabStop = False
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtItaru2)
        Me.pnlNengappi.Controls.Add(Me.txtJi2)
        Me.pnlNengappi.Controls.Add(Me.txtItaru1)
        Me.pnlNengappi.Controls.Add(Me.txtJi1)
        Me.pnlNengappi.Controls.Add(Me.cboSinkoku)
        Me.pnlNengappi.Controls.Add(Me.lblKikan3)
        Me.pnlNengappi.Controls.Add(Me.lblKikan2)
        Me.pnlNengappi.Controls.Add(Me.lblKikan1)
        Me.pnlNengappi.Controls.Add(Me.lblItaru2)
        Me.pnlNengappi.Controls.Add(Me.lblJi2)
        Me.pnlNengappi.Controls.Add(Me.lblTitle)
        Me.pnlNengappi.Controls.Add(Me.lblItaru1)
        Me.pnlNengappi.Controls.Add(Me.lblJi1)
        Me.pnlNengappi.Location = New System.Drawing.Point(8, 362)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(812, 80)
        Me.pnlNengappi.TabIndex = 5
        '
        'txtItaru2
        '
        Me.txtItaru2.Day = 0
        Me.txtItaru2.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru2.Era = ""
        Me.txtItaru2.EraNumber = 0
        Me.txtItaru2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru2.Location = New System.Drawing.Point(624, 53)
        Me.txtItaru2.Month = 0
        Me.txtItaru2.Name = "txtItaru2"
        Me.txtItaru2.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru2.TabIndex = 4
        Me.txtItaru2.Value = New Date(CType(0, Long))
        Me.txtItaru2.Year = 0
        '
        'txtJi2
        '
        Me.txtJi2.Day = 0
        Me.txtJi2.DefaultValue = New Date(CType(0, Long))
        Me.txtJi2.Era = ""
        Me.txtJi2.EraNumber = 0
        Me.txtJi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJi2.Location = New System.Drawing.Point(624, 6)
        Me.txtJi2.Month = 0
        Me.txtJi2.Name = "txtJi2"
        Me.txtJi2.Size = New System.Drawing.Size(184, 21)
        Me.txtJi2.TabIndex = 3
        Me.txtJi2.Value = New Date(CType(0, Long))
        Me.txtJi2.Year = 0
        '
        'txtItaru1
        '
        Me.txtItaru1.Day = 0
        Me.txtItaru1.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru1.Era = ""
        Me.txtItaru1.EraNumber = 0
        Me.txtItaru1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru1.Location = New System.Drawing.Point(37, 53)
        Me.txtItaru1.Month = 0
        Me.txtItaru1.Name = "txtItaru1"
        Me.txtItaru1.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru1.TabIndex = 1
    End Sub

End Class
