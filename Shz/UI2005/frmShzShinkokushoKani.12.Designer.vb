Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblYokin
        '
        Me.lblYokin.JustifyPaddingLeft = 8
        Me.lblYokin.JustifyPaddingRight = 8
        Me.lblYokin.Location = New System.Drawing.Point(31, 535)
        Me.lblYokin.Name = "lblYokin"
        Me.lblYokin.Size = New System.Drawing.Size(116, 32)
        Me.lblYokin.TabIndex = 1279
        Me.lblYokin.Text = "預金"
        '
        'cboKinyu2
        '
        Me.cboKinyu2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007DarkBorderSignature
        Me.cboKinyu2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKinyu2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKinyu2.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKinyu2.Location = New System.Drawing.Point(264, 508)
        Me.cboKinyu2.MenuCenterEnabled = True
        Me.cboKinyu2.MenuLeftEnabled = True
        Me.cboKinyu2.MenuRightEnabled = True
        Me.cboKinyu2.Name = "cboKinyu2"
        Me.cboKinyu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.cboKinyu2.Size = New System.Drawing.Size(80, 21)
        Me.cboKinyu2.TabIndex = 34
        Me.cboKinyu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboKinyu2.Value = ""
        '
        'txtKinyu2
        '
        Me.txtKinyu2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007DarkBorderSignature
        Me.txtKinyu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKinyu2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKinyu2.Location = New System.Drawing.Point(171, 508)
        Me.txtKinyu2.MaxLength = 12
        Me.txtKinyu2.Name = "txtKinyu2"
        Me.txtKinyu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtKinyu2.Size = New System.Drawing.Size(89, 21)
        Me.txtKinyu2.TabIndex = 33
        Me.txtKinyu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'cboKinyu1
        '
        Me.cboKinyu1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office2007DarkBorderSignature
        Me.cboKinyu1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKinyu1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKinyu1.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKinyu1.Location = New System.Drawing.Point(117, 508)
        Me.cboKinyu1.MenuCenterEnabled = True
        Me.cboKinyu1.MenuLeftEnabled = True
        Me.cboKinyu1.MenuRightEnabled = True
        Me.cboKinyu1.Name = "cboKinyu1"
        Me.cboKinyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.cboKinyu1.Size = New System.Drawing.Size(49, 21)
        Me.cboKinyu1.TabIndex = 32
        Me.cboKinyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboKinyu1.Value = ""
        '
        'lblKyuzeiritugaku2
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKyuzeiritugaku2.Appearance = Appearance1
        Me.lblKyuzeiritugaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuzeiritugaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyuzeiritugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuzeiritugaku2.JustifyPaddingLeft = 10
        Me.lblKyuzeiritugaku2.JustifyPaddingRight = 10
        Me.lblKyuzeiritugaku2.Location = New System.Drawing.Point(53, 450)
        Me.lblKyuzeiritugaku2.Name = "lblKyuzeiritugaku2"
        Me.lblKyuzeiritugaku2.Size = New System.Drawing.Size(27, 51)
        Me.lblKyuzeiritugaku2.TabIndex = 1241
        Me.lblKyuzeiritugaku2.Text = "旧税率分"
        '
        'txtPersentFreeKingaku2
        '
        Me.txtPersentFreeKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPersentFreeKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtPersentFreeKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtPersentFreeKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFreeKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersentFreeKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtPersentFreeKingaku2.Location = New System.Drawing.Point(171, 478)
        Me.txtPersentFreeKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtPersentFreeKingaku2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtPersentFreeKingaku2.Name = "txtPersentFreeKingaku2"
        Me.txtPersentFreeKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtPersentFreeKingaku2.Size = New System.Drawing.Size(158, 21)
        Me.txtPersentFreeKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFreeKingaku2.TabIndex = 30
        Me.txtPersentFreeKingaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtPersentFreeKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtPersentFreeKingaku2.Value = Nothing
        '
        'lblEn3
        '
        Appearance28.BorderColor = System.Drawing.Color.Black
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblEn3.Appearance = Appearance28
        Me.lblEn3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3.JustifyPaddingLeft = 10
        Me.lblEn3.JustifyPaddingRight = 10
        Me.lblEn3.Location = New System.Drawing.Point(166, 475)
        Me.lblEn3.Name = "lblEn3"
        Me.lblEn3.Size = New System.Drawing.Size(184, 26)
        Me.lblEn3.TabIndex = 1261
        Me.lblEn3.Text = "円"
        '
        'txt3Persent2
        '
        Me.txt3Persent2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3Persent2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txt3Persent2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3Persent2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt3Persent2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3Persent2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3Persent2.Location = New System.Drawing.Point(171, 453)
        Me.txt3Persent2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt3Persent2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txt3Persent2.Name = "txt3Persent2"
        Me.txt3Persent2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txt3Persent2.Size = New System.Drawing.Size(158, 21)
        Me.txt3Persent2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt3Persent2.TabIndex = 28
        Me.txt3Persent2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt3Persent2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt3Persent2.Value = Nothing
        '
        'lblEn2
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance2
        Me.lblEn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.JustifyPaddingLeft = 10
        Me.lblEn2.JustifyPaddingRight = 10
        Me.lblEn2.Location = New System.Drawing.Point(166, 450)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(184, 26)
        Me.lblEn2.TabIndex = 1259
        Me.lblEn2.Text = "円"
        '
        'txt4Persent2
        '
        Me.txt4Persent2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4Persent2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txt4Persent2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4Persent2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt4Persent2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4Persent2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4Persent2.Location = New System.Drawing.Point(171, 428)
        Me.txt4Persent2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt4Persent2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txt4Persent2.Name = "txt4Persent2"
        Me.txt4Persent2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txt4Persent2.Size = New System.Drawing.Size(158, 21)
        Me.txt4Persent2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt4Persent2.TabIndex = 27
        Me.txt4Persent2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt4Persent2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt4Persent2.Value = Nothing
        '
        'lblEn1
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance3
        Me.lblEn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.JustifyPaddingLeft = 10
        Me.lblEn1.JustifyPaddingRight = 10
        Me.lblEn1.Location = New System.Drawing.Point(166, 425)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(184, 26)
        Me.lblEn1.TabIndex = 28
        Me.lblEn1.Text = "円"
        '
        'txtPersentFreeKingaku1
        '
        Me.txtPersentFreeKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPersentFreeKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtPersentFreeKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtPersentFreeKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFreeKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersentFreeKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtPersentFreeKingaku1.Location = New System.Drawing.Point(171, 403)
        Me.txtPersentFreeKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtPersentFreeKingaku1.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtPersentFreeKingaku1.Name = "txtPersentFreeKingaku1"
        Me.txtPersentFreeKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtPersentFreeKingaku1.Size = New System.Drawing.Size(146, 21)
        Me.txtPersentFreeKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFreeKingaku1.TabIndex = 26
        Me.txtPersentFreeKingaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtPersentFreeKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtPersentFreeKingaku1.Value = Nothing
        '
        'lblSenen3
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSenen3.Appearance = Appearance4
        Me.lblSenen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenen3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenen3.JustifyPaddingLeft = 10
        Me.lblSenen3.JustifyPaddingRight = 10
        Me.lblSenen3.Location = New System.Drawing.Point(166, 400)
        Me.lblSenen3.Name = "lblSenen3"
        Me.lblSenen3.Size = New System.Drawing.Size(184, 26)
        Me.lblSenen3.TabIndex = 1255
        Me.lblSenen3.Text = "千円"
        '
        'txt3Persent1
        '
        Me.txt3Persent1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3Persent1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txt3Persent1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txt3Persent1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt3Persent1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3Persent1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txt3Persent1.Location = New System.Drawing.Point(171, 378)
        Me.txt3Persent1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt3Persent1.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txt3Persent1.Name = "txt3Persent1"
        Me.txt3Persent1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txt3Persent1.Size = New System.Drawing.Size(146, 21)
        Me.txt3Persent1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt3Persent1.TabIndex = 24
        Me.txt3Persent1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt3Persent1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt3Persent1.Value = Nothing
        '
        'lblSenen2
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSenen2.Appearance = Appearance5
        Me.lblSenen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenen2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenen2.JustifyPaddingLeft = 10
        Me.lblSenen2.JustifyPaddingRight = 10
        Me.lblSenen2.Location = New System.Drawing.Point(166, 375)
        Me.lblSenen2.Name = "lblSenen2"
        Me.lblSenen2.Size = New System.Drawing.Size(184, 26)
        Me.lblSenen2.TabIndex = 1253
        Me.lblSenen2.Text = "千円"
        '
        'txt4Persent1
        '
        Me.txt4Persent1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4Persent1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txt4Persent1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txt4Persent1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt4Persent1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4Persent1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txt4Persent1.Location = New System.Drawing.Point(171, 353)
        Me.txt4Persent1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt4Persent1.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txt4Persent1.Name = "txt4Persent1"
        Me.txt4Persent1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.Change, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txt4Persent1.Size = New System.Drawing.Size(146, 21)
        Me.txt4Persent1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txt4Persent1.TabIndex = 23
        Me.txt4Persent1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt4Persent1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt4Persent1.Value = Nothing
        '
        'JalnorexLabel149
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.JalnorexLabel149.Appearance = Appearance6
        Me.JalnorexLabel149.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel149.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel149.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel149.Location = New System.Drawing.Point(349, 349)
        Me.JalnorexLabel149.Name = "JalnorexLabel149"
        Me.JalnorexLabel149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel149.Size = New System.Drawing.Size(25, 297)
        Me.JalnorexLabel149.TabIndex = 1248
        '
        'JalnorexLabel148
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.JalnorexLabel148.Appearance = Appearance7
        Me.JalnorexLabel148.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel148.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel148.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel148.JustifyFull = True
        Me.JalnorexLabel148.JustifyPaddingLeft = 10
        Me.JalnorexLabel148.JustifyPaddingRight = 10
        Me.JalnorexLabel148.Location = New System.Drawing.Point(79, 475)
        Me.JalnorexLabel148.Name = "JalnorexLabel148"
        Me.JalnorexLabel148.Size = New System.Drawing.Size(88, 26)
        Me.JalnorexLabel148.TabIndex = 29
        '
        'JalnorexLabel147
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.JalnorexLabel147.Appearance = Appearance8
        Me.JalnorexLabel147.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel147.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel147.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel147.JustifyFull = True
        Me.JalnorexLabel147.JustifyPaddingLeft = 10
        Me.JalnorexLabel147.JustifyPaddingRight = 10
        Me.JalnorexLabel147.Location = New System.Drawing.Point(79, 400)
        Me.JalnorexLabel147.Name = "JalnorexLabel147"
        Me.JalnorexLabel147.Size = New System.Drawing.Size(88, 26)
        Me.JalnorexLabel147.TabIndex = 26
        '
        'lbl3Persent2
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lbl3Persent2.Appearance = Appearance9
        Me.lbl3Persent2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl3Persent2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl3Persent2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3Persent2.JustifyFull = True
        Me.lbl3Persent2.JustifyPaddingLeft = 10
        Me.lbl3Persent2.JustifyPaddingRight = 10
        Me.lbl3Persent2.Location = New System.Drawing.Point(79, 450)
        Me.lbl3Persent2.Name = "lbl3Persent2"
        Me.lbl3Persent2.Size = New System.Drawing.Size(88, 26)
        Me.lbl3Persent2.TabIndex = 1243
        Me.lbl3Persent2.Text = "３％分"
        '
        'lbl3Persent1
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lbl3Persent1.Appearance = Appearance10
        Me.lbl3Persent1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl3Persent1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl3Persent1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3Persent1.JustifyFull = True
        Me.lbl3Persent1.JustifyPaddingLeft = 10
        Me.lbl3Persent1.JustifyPaddingRight = 10
        Me.lbl3Persent1.Location = New System.Drawing.Point(79, 375)
        Me.lbl3Persent1.Name = "lbl3Persent1"
        Me.lbl3Persent1.Size = New System.Drawing.Size(88, 26)
        Me.lbl3Persent1.TabIndex = 1242
        Me.lbl3Persent1.Text = "３％分"
        '
        'lbl4Persent2
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lbl4Persent2.Appearance = Appearance11
        Me.lbl4Persent2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl4Persent2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl4Persent2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4Persent2.JustifyFull = True
        Me.lbl4Persent2.JustifyPaddingLeft = 10
        Me.lbl4Persent2.JustifyPaddingRight = 10
        Me.lbl4Persent2.Location = New System.Drawing.Point(53, 425)
        Me.lbl4Persent2.Name = "lbl4Persent2"
        Me.lbl4Persent2.Size = New System.Drawing.Size(114, 26)
        Me.lbl4Persent2.TabIndex = 1240
        Me.lbl4Persent2.Text = "４％分"
        '
        'lblKyuzeiritugaku1
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKyuzeiritugaku1.Appearance = Appearance12
        Me.lblKyuzeiritugaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuzeiritugaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyuzeiritugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuzeiritugaku1.JustifyPaddingLeft = 10
        Me.lblKyuzeiritugaku1.JustifyPaddingRight = 10
        Me.lblKyuzeiritugaku1.Location = New System.Drawing.Point(53, 375)
        Me.lblKyuzeiritugaku1.Name = "lblKyuzeiritugaku1"
        Me.lblKyuzeiritugaku1.Size = New System.Drawing.Size(27, 51)
        Me.lblKyuzeiritugaku1.TabIndex = 1239
        Me.lblKyuzeiritugaku1.Text = "旧税率分"
        '
        'lbl4Persent1
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lbl4Persent1.Appearance = Appearance13
        Me.lbl4Persent1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl4Persent1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl4Persent1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4Persent1.JustifyFull = True
        Me.lbl4Persent1.JustifyPaddingLeft = 10
        Me.lbl4Persent1.JustifyPaddingRight = 10
        Me.lbl4Persent1.Location = New System.Drawing.Point(53, 350)
        Me.lbl4Persent1.Name = "lbl4Persent1"
        Me.lbl4Persent1.Size = New System.Drawing.Size(114, 26)
        Me.lbl4Persent1.TabIndex = 1238
        Me.lbl4Persent1.Text = "４％分"
        '
        'lblShohizeigaku2
        '
        Appearance31.BorderColor = System.Drawing.Color.Black
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku2.Appearance = Appearance31
        Me.lblShohizeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeigaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku2.JustifyPaddingLeft = 10
        Me.lblShohizeigaku2.JustifyPaddingRight = 10
        Me.lblShohizeigaku2.Location = New System.Drawing.Point(32, 425)
        Me.lblShohizeigaku2.Name = "lblShohizeigaku2"
        Me.lblShohizeigaku2.Size = New System.Drawing.Size(24, 76)
        Me.lblShohizeigaku2.TabIndex = 1237
        Me.lblShohizeigaku2.Text = "消費税額"
        '
        'lblKazeiHyojungaku2
        '
        Appearance32.BorderColor = System.Drawing.Color.Black
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojungaku2.Appearance = Appearance32
        Me.lblKazeiHyojungaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojungaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiHyojungaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojungaku2.JustifyPaddingLeft = 10
        Me.lblKazeiHyojungaku2.JustifyPaddingRight = 10
        Me.lblKazeiHyojungaku2.Location = New System.Drawing.Point(32, 350)
        Me.lblKazeiHyojungaku2.Name = "lblKazeiHyojungaku2"
        Me.lblKazeiHyojungaku2.Size = New System.Drawing.Size(24, 76)
        Me.lblKazeiHyojungaku2.TabIndex = 1236
        Me.lblKazeiHyojungaku2.Text = "課税標準額"
        '
        'lblUtiwake
        '
        Appearance33.BorderColor = System.Drawing.Color.Black
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblUtiwake.Appearance = Appearance33
        Me.lblUtiwake.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUtiwake.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUtiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUtiwake.Location = New System.Drawing.Point(5, 350)
        Me.lblUtiwake.Name = "lblUtiwake"
        Me.lblUtiwake.Size = New System.Drawing.Size(30, 151)
        Me.lblUtiwake.TabIndex = 1235
        Me.lblUtiwake.Text = "①・②" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "訳"
    End Sub

End Class
