Partial Public Class frmShz10PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim dc As New Infragistics.Win.Appearance
        Dim dd As New Infragistics.Win.Appearance
        Dim de As New Infragistics.Win.Appearance
        Dim df As New Infragistics.Win.Appearance
        Dim dg As New Infragistics.Win.Appearance
        Dim dj As New Infragistics.Win.Appearance
        Dim dk As New Infragistics.Win.Appearance
        Dim dl As New Infragistics.Win.Appearance
        Dim dm As New Infragistics.Win.Appearance
        Dim dn As New Infragistics.Win.Appearance
        Dim do_ As New Infragistics.Win.Appearance
        Dim dp As New Infragistics.Win.Appearance
        Dim dq As New Infragistics.Win.Appearance
        Dim dr As New Infragistics.Win.Appearance
        Dim ds As New Infragistics.Win.Appearance
        Dim du As New Infragistics.Win.Appearance
        Dim dv As New Infragistics.Win.Appearance
        Dim dw As New Infragistics.Win.Appearance
        Dim dx As New Infragistics.Win.Appearance
        Dim dy As New Infragistics.Win.Appearance
        Dim dz As New Infragistics.Win.Appearance
        Dim ea As New Infragistics.Win.Appearance
        Dim eb As New Infragistics.Win.Appearance
        Dim ec As New Infragistics.Win.Appearance
        '
        'lblYokinNo
        '
        dc.BorderColor = System.Drawing.Color.Black
        dc.TextHAlignAsString = "Center"
        dc.TextVAlignAsString = "Middle"
        Me.lblYokinNo.Appearance = dc
        Me.lblYokinNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo.Location = New System.Drawing.Point(27, 558)
        Me.lblYokinNo.Name = "lblYokinNo"
        Me.lblYokinNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYokinNo.Size = New System.Drawing.Size(114, 29)
        Me.lblYokinNo.TabIndex = 1289
        Me.lblYokinNo.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"
        '
        'lblYubinkyokuName1
        '
        dd.BorderColor = System.Drawing.Color.Black
        dd.TextHAlignAsString = "Center"
        dd.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName1.Appearance = dd
        Me.lblYubinkyokuName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName1.JustifyFull = True
        Me.lblYubinkyokuName1.JustifyPaddingLeft = 10
        Me.lblYubinkyokuName1.JustifyPaddingRight = 10
        Me.lblYubinkyokuName1.Location = New System.Drawing.Point(22, 586)
        Me.lblYubinkyokuName1.Name = "lblYubinkyokuName1"
        Me.lblYubinkyokuName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYubinkyokuName1.Size = New System.Drawing.Size(119, 29)
        Me.lblYubinkyokuName1.TabIndex = 1385
        Me.lblYubinkyokuName1.Text = "郵便局名等"
        '
        'txtYokinNo1
        '
        Me.txtYokinNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo1.Format = "aA9"
        Me.txtYokinNo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo1.Location = New System.Drawing.Point(174, 562)
        Me.txtYokinNo1.MaxLength = 5
        Me.txtYokinNo1.Name = "txtYokinNo1"
        Me.txtYokinNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokinNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtYokinNo1.TabIndex = 20
        Me.txtYokinNo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYokinNo2
        '
        Me.txtYokinNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo2.Format = "aA9"
        Me.txtYokinNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo2.Location = New System.Drawing.Point(246, 562)
        Me.txtYokinNo2.MaxLength = 8
        Me.txtYokinNo2.Name = "txtYokinNo2"
        Me.txtYokinNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokinNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtYokinNo2.TabIndex = 21
        Me.txtYokinNo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHaifun
        '
        de.BorderColor = System.Drawing.Color.Black
        de.TextHAlignAsString = "Center"
        de.TextVAlignAsString = "Middle"
        Me.lblHaifun.Appearance = de
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.JustifyPaddingLeft = 10
        Me.lblHaifun.JustifyPaddingRight = 10
        Me.lblHaifun.Location = New System.Drawing.Point(218, 569)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(31, 9)
        Me.lblHaifun.TabIndex = 1383
        Me.lblHaifun.Text = "－"
        '
        'txtKozaBango
        '
        Me.txtKozaBango.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKozaBango.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaBango.Format = "9"
        Me.txtKozaBango.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKozaBango.Location = New System.Drawing.Point(219, 534)
        Me.txtKozaBango.MaxLength = 10
        Me.txtKozaBango.Name = "txtKozaBango"
        Me.txtKozaBango.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKozaBango.Size = New System.Drawing.Size(86, 21)
        Me.txtKozaBango.TabIndex = 19
        Me.txtKozaBango.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblBango31
        '
        df.BorderColor = System.Drawing.Color.Black
        df.TextHAlignAsString = "Center"
        df.TextVAlignAsString = "Middle"
        Me.lblBango31.Appearance = df
        Me.lblBango31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango31.Location = New System.Drawing.Point(349, 148)
        Me.lblBango31.Name = "lblBango31"
        Me.lblBango31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango31.Size = New System.Drawing.Size(28, 91)
        Me.lblBango31.TabIndex = 1233
        Me.lblBango31.Text = "41"
        '
        'txtYubinkyokuName
        '
        Me.txtYubinkyokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyokuName.Location = New System.Drawing.Point(145, 590)
        Me.txtYubinkyokuName.MaxLength = 24
        Me.txtYubinkyokuName.Name = "txtYubinkyokuName"
        Me.txtYubinkyokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYubinkyokuName.Size = New System.Drawing.Size(200, 21)
        Me.txtYubinkyokuName.TabIndex = 22
        Me.txtYubinkyokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine72.Location = New System.Drawing.Point(207, 529)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(143, 30)
        Me.JalnorexLine72.TabIndex = 1282
        Me.JalnorexLine72.TabStop = False
        '
        'lblKozaBango
        '
        dg.BorderColor = System.Drawing.Color.Black
        dg.TextHAlignAsString = "Center"
        dg.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = dg
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaBango.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.JustifyPaddingLeft = 5
        Me.lblKozaBango.JustifyPaddingRight = 5
        Me.lblKozaBango.Location = New System.Drawing.Point(140, 529)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(70, 30)
        Me.lblKozaBango.TabIndex = 1281
        Me.lblKozaBango.Text = "口座番号"
        '
        'lblYokinName
        '
        dj.BorderColor = System.Drawing.Color.Black
        dj.TextHAlignAsString = "Right"
        dj.TextVAlignAsString = "Middle"
        Me.lblYokinName.Appearance = dj
        Me.lblYokinName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinName.JustifyPaddingLeft = 10
        Me.lblYokinName.JustifyPaddingRight = 10
        Me.lblYokinName.Location = New System.Drawing.Point(27, 529)
        Me.lblYokinName.Name = "lblYokinName"
        Me.lblYokinName.Size = New System.Drawing.Size(114, 30)
        Me.lblYokinName.TabIndex = 26
        Me.lblYokinName.Text = " 預金"
        '
        'cboShitenKbn
        '
        Me.cboShitenKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboShitenKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShitenKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShitenKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShitenKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, CType("0", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, CType("1", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, CType("2", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, CType("5", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, CType("3", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, CType("4", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, CType("6", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShitenKbn.Location = New System.Drawing.Point(132, 506)
        Me.cboShitenKbn.MenuCenterEnabled = True
        Me.cboShitenKbn.MenuLeftEnabled = True
        Me.cboShitenKbn.MenuRightEnabled = True
        Me.cboShitenKbn.Name = "cboShitenKbn"
        Me.cboShitenKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShitenKbn.Size = New System.Drawing.Size(80, 21)
        Me.cboShitenKbn.TabIndex = 17
        Me.cboShitenKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShitenKbn.Value = ""
        '
        'txtShitenName
        '
        Me.txtShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShitenName.Location = New System.Drawing.Point(32, 506)
        Me.txtShitenName.MaxLength = 12
        Me.txtShitenName.Name = "txtShitenName"
        Me.txtShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShitenName.Size = New System.Drawing.Size(89, 21)
        Me.txtShitenName.TabIndex = 16
        Me.txtShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboBankKbn
        '
        Me.cboBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBankKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, CType("0", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, CType("1", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, CType("2", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, CType("3", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, CType("4", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, CType("5", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBankKbn.Location = New System.Drawing.Point(223, 483)
        Me.cboBankKbn.MenuCenterEnabled = True
        Me.cboBankKbn.MenuLeftEnabled = True
        Me.cboBankKbn.MenuRightEnabled = True
        Me.cboBankKbn.Name = "cboBankKbn"
        Me.cboBankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBankKbn.Size = New System.Drawing.Size(50, 21)
        Me.cboBankKbn.TabIndex = 15
        Me.cboBankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboBankKbn.Value = ""
        '
        'lblSankoJiko
        '
        dk.BorderColor = System.Drawing.Color.Black
        dk.TextHAlignAsString = "Center"
        dk.TextVAlignAsString = "Middle"
        Me.lblSankoJiko.Appearance = dk
        Me.lblSankoJiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSankoJiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSankoJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSankoJiko.Location = New System.Drawing.Point(2, 119)
        Me.lblSankoJiko.Name = "lblSankoJiko"
        Me.lblSankoJiko.Size = New System.Drawing.Size(26, 149)
        Me.lblSankoJiko.TabIndex = 1228
        Me.lblSankoJiko.Text = "参" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & ""& _ 
            "" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblGenkinShugi2
        '
        dl.BorderColor = System.Drawing.Color.Black
        dl.TextHAlignAsString = "Center"
        dl.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi2.Appearance = dl
        Me.lblGenkinShugi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi2.Location = New System.Drawing.Point(216, 90)
        Me.lblGenkinShugi2.Name = "lblGenkinShugi2"
        Me.lblGenkinShugi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkinShugi2.Size = New System.Drawing.Size(134, 30)
        Me.lblGenkinShugi2.TabIndex = 1226
        '
        'lblKojiShinkoKijun2
        '
        dm.BorderColor = System.Drawing.Color.Black
        dm.TextHAlignAsString = "Center"
        dm.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun2.Appearance = dm
        Me.lblKojiShinkoKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun2.Location = New System.Drawing.Point(216, 61)
        Me.lblKojiShinkoKijun2.Name = "lblKojiShinkoKijun2"
        Me.lblKojiShinkoKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKojiShinkoKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKojiShinkoKijun2.TabIndex = 32
        '
        'lblNobebaraiKijun2
        '
        dn.BorderColor = System.Drawing.Color.Black
        dn.TextHAlignAsString = "Center"
        dn.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun2.Appearance = dn
        Me.lblNobebaraiKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun2.Location = New System.Drawing.Point(216, 32)
        Me.lblNobebaraiKijun2.Name = "lblNobebaraiKijun2"
        Me.lblNobebaraiKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNobebaraiKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblNobebaraiKijun2.TabIndex = 1222
        '
        'lblFukijiko
        '
        do_.BorderColor = System.Drawing.Color.Black
        do_.TextHAlignAsString = "Center"
        do_.TextVAlignAsString = "Middle"
        Me.lblFukijiko.Appearance = do_
        Me.lblFukijiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukijiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukijiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukijiko.Location = New System.Drawing.Point(2, 3)
        Me.lblFukijiko.Name = "lblFukijiko"
        Me.lblFukijiko.Size = New System.Drawing.Size(26, 118)
        Me.lblFukijiko.TabIndex = 1219
        Me.lblFukijiko.Text = "付" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & ""& _ 
            "" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblBango30
        '
        dp.BorderColor = System.Drawing.Color.Black
        dp.TextHAlignAsString = "Center"
        dp.TextVAlignAsString = "Middle"
        Me.lblBango30.Appearance = dp
        Me.lblBango30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango30.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango30.Location = New System.Drawing.Point(349, 119)
        Me.lblBango30.Name = "lblBango30"
        Me.lblBango30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango30.Size = New System.Drawing.Size(28, 30)
        Me.lblBango30.TabIndex = 1218
        Me.lblBango30.Text = "35"
        '
        'lblTokurei3
        '
        dq.BorderColor = System.Drawing.Color.Black
        dq.TextHAlignAsString = "Center"
        dq.TextVAlignAsString = "Middle"
        Me.lblTokurei3.Appearance = dq
        Me.lblTokurei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokurei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei3.Location = New System.Drawing.Point(216, 119)
        Me.lblTokurei3.Name = "lblTokurei3"
        Me.lblTokurei3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokurei3.Size = New System.Drawing.Size(134, 30)
        Me.lblTokurei3.TabIndex = 1216
        '
        'lblBango29
        '
        dr.BorderColor = System.Drawing.Color.Black
        dr.TextHAlignAsString = "Center"
        dr.TextVAlignAsString = "Middle"
        Me.lblBango29.Appearance = dr
        Me.lblBango29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango29.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango29.Location = New System.Drawing.Point(349, 90)
        Me.lblBango29.Name = "lblBango29"
        Me.lblBango29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango29.Size = New System.Drawing.Size(28, 30)
        Me.lblBango29.TabIndex = 1213
        Me.lblBango29.Text = "34"
        '
        'lblGenkinShugi1
        '
        ds.BorderColor = System.Drawing.Color.Black
        ds.TextHAlignAsString = "Center"
        ds.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi1.Appearance = ds
        Me.lblGenkinShugi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi1.JustifyFull = True
        Me.lblGenkinShugi1.JustifyPaddingLeft = 10
        Me.lblGenkinShugi1.JustifyPaddingRight = 10
        Me.lblGenkinShugi1.Location = New System.Drawing.Point(27, 90)
        Me.lblGenkinShugi1.Name = "lblGenkinShugi1"
        Me.lblGenkinShugi1.Size = New System.Drawing.Size(190, 30)
        Me.lblGenkinShugi1.TabIndex = 1210
        Me.lblGenkinShugi1.Text = "現金主義会計の適用"
        '
        'lblBango28
        '
        du.BorderColor = System.Drawing.Color.Black
        du.TextHAlignAsString = "Center"
        du.TextVAlignAsString = "Middle"
        Me.lblBango28.Appearance = du
        Me.lblBango28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango28.Location = New System.Drawing.Point(349, 61)
        Me.lblBango28.Name = "lblBango28"
        Me.lblBango28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango28.Size = New System.Drawing.Size(28, 30)
        Me.lblBango28.TabIndex = 1209
        Me.lblBango28.Text = "33"
        '
        'lblKojiShinkoKijun1
        '
        dv.BorderColor = System.Drawing.Color.Black
        dv.TextHAlignAsString = "Center"
        dv.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun1.Appearance = dv
        Me.lblKojiShinkoKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun1.JustifyFull = True
        Me.lblKojiShinkoKijun1.JustifyPaddingLeft = 10
        Me.lblKojiShinkoKijun1.JustifyPaddingRight = 10
        Me.lblKojiShinkoKijun1.Location = New System.Drawing.Point(27, 61)
        Me.lblKojiShinkoKijun1.Name = "lblKojiShinkoKijun1"
        Me.lblKojiShinkoKijun1.Size = New System.Drawing.Size(190, 30)
        Me.lblKojiShinkoKijun1.TabIndex = 1206
        Me.lblKojiShinkoKijun1.Text = "工事進行基準の適用"
        '
        'lblBango27
        '
        dw.BorderColor = System.Drawing.Color.Black
        dw.TextHAlignAsString = "Center"
        dw.TextVAlignAsString = "Middle"
        Me.lblBango27.Appearance = dw
        Me.lblBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango27.Location = New System.Drawing.Point(349, 32)
        Me.lblBango27.Name = "lblBango27"
        Me.lblBango27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango27.Size = New System.Drawing.Size(28, 30)
        Me.lblBango27.TabIndex = 1205
        Me.lblBango27.Text = "32"
        '
        'lblNobebaraiKijun1
        '
        dx.BorderColor = System.Drawing.Color.Black
        dx.TextHAlignAsString = "Center"
        dx.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun1.Appearance = dx
        Me.lblNobebaraiKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun1.JustifyFull = True
        Me.lblNobebaraiKijun1.JustifyPaddingLeft = 10
        Me.lblNobebaraiKijun1.JustifyPaddingRight = 10
        Me.lblNobebaraiKijun1.Location = New System.Drawing.Point(27, 32)
        Me.lblNobebaraiKijun1.Name = "lblNobebaraiKijun1"
        Me.lblNobebaraiKijun1.Size = New System.Drawing.Size(190, 30)
        Me.lblNobebaraiKijun1.TabIndex = 1202
        Me.lblNobebaraiKijun1.Text = "延払基準等の適用"
        '
        'lblBango26
        '
        dy.BorderColor = System.Drawing.Color.Black
        dy.TextHAlignAsString = "Center"
        dy.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = dy
        Me.lblBango26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango26.Location = New System.Drawing.Point(349, 3)
        Me.lblBango26.Name = "lblBango26"
        Me.lblBango26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango26.Size = New System.Drawing.Size(28, 30)
        Me.lblBango26.TabIndex = 1201
        Me.lblBango26.Text = "31"
        '
        'lblKappuKijun1
        '
        dz.BorderColor = System.Drawing.Color.Black
        dz.TextHAlignAsString = "Center"
        dz.TextVAlignAsString = "Middle"
        Me.lblKappuKijun1.Appearance = dz
        Me.lblKappuKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun1.JustifyFull = True
        Me.lblKappuKijun1.JustifyPaddingLeft = 10
        Me.lblKappuKijun1.JustifyPaddingRight = 10
        Me.lblKappuKijun1.Location = New System.Drawing.Point(27, 3)
        Me.lblKappuKijun1.Name = "lblKappuKijun1"
        Me.lblKappuKijun1.Size = New System.Drawing.Size(190, 30)
        Me.lblKappuKijun1.TabIndex = 1198
        Me.lblKappuKijun1.Text = "割賦基準の適用"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine25.Location = New System.Drawing.Point(27, 480)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(323, 50)
        Me.JalnorexLine25.TabIndex = 1278
        Me.JalnorexLine25.TabStop = False
        '
        'lblYubinkyokuName2
        '
        ea.BorderColor = System.Drawing.Color.Black
        ea.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName2.Appearance = ea
        Me.lblYubinkyokuName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName2.JustifyPaddingLeft = 5
        Me.lblYubinkyokuName2.JustifyPaddingRight = 5
        Me.lblYubinkyokuName2.Location = New System.Drawing.Point(138, 586)
        Me.lblYubinkyokuName2.Name = "lblYubinkyokuName2"
        Me.lblYubinkyokuName2.Size = New System.Drawing.Size(216, 29)
        Me.lblYubinkyokuName2.TabIndex = 1360
        '
        'lblKappuKijun2
        '
        eb.BorderColor = System.Drawing.Color.Black
        eb.TextHAlignAsString = "Center"
        eb.TextVAlignAsString = "Middle"
        Me.lblKappuKijun2.Appearance = eb
        Me.lblKappuKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun2.Location = New System.Drawing.Point(216, 3)
        Me.lblKappuKijun2.Name = "lblKappuKijun2"
        Me.lblKappuKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKappuKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKappuKijun2.TabIndex = 1220
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(379, 672)
        Me.JalnorexLine32.TabIndex = 85
        Me.JalnorexLine32.TabStop = False
        '
        'pnlLeft2
        '
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26No)
        Me.pnlLeft2.Controls.Add(Me.lblBango25)
        Me.pnlLeft2.Controls.Add(Me.txtIppanKingaku26)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine48)
        Me.pnlLeft2.Controls.Add(Me.lblIppanKingaku26x1)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine23)
        Me.pnlLeft2.Controls.Add(Me.JalnorexLine24)
        Me.pnlLeft2.Location = New System.Drawing.Point(8, 1271)
        Me.pnlLeft2.Name = "pnlLeft2"
        Me.pnlLeft2.Size = New System.Drawing.Size(415, 39)
        Me.pnlLeft2.TabIndex = 7
        '
        'lblIppanKingaku26No
        '
        Me.lblIppanKingaku26No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku26No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku26No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku26No.IsEllipse = True
        Me.lblIppanKingaku26No.Location = New System.Drawing.Point(190, 13)
        Me.lblIppanKingaku26No.Name = "lblIppanKingaku26No"
        Me.lblIppanKingaku26No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku26No.TabIndex = 1336
        Me.lblIppanKingaku26No.TabStop = False
        Me.lblIppanKingaku26No.Text = "26"
        Me.lblIppanKingaku26No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBango25
        '
        ec.BorderColor = System.Drawing.Color.Black
        ec.TextHAlignAsString = "Center"
        ec.TextVAlignAsString = "Middle"
        Me.lblBango25.Appearance = ec
        Me.lblBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    End Sub

End Class
