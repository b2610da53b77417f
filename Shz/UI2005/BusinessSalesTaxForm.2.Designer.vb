Partial Public Class frmShz10PerT05x02x
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。フォーム デザイナを使用
    'して変更してください。コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'txtKingaku8
        '
        Me.txtKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8.Location = New System.Drawing.Point(756, 605)
        Me.txtKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8.Name = "txtKingaku8"
        Me.txtKingaku8.ReadOnly = True
        Me.txtKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku8.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8.TabIndex = 26
        Me.txtKingaku8.TabStop = False
        Me.txtKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku8.Value = Nothing
        '
        'txtKingaku9_2
        '
        Me.txtKingaku9_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku9_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku9_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku9_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku9_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku9_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku9_2.Location = New System.Drawing.Point(578, 682)
        Me.txtKingaku9_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku9_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku9_2.Name = "txtKingaku9_2"
        Me.txtKingaku9_2.ReadOnly = True
        Me.txtKingaku9_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku9_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku9_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9_2.TabIndex = 25
        Me.txtKingaku9_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku9_2.Value = Nothing
        '
        'txtKingaku9_1
        '
        Me.txtKingaku9_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku9_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku9_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku9_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku9_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku9_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku9_1.Location = New System.Drawing.Point(399, 682)
        Me.txtKingaku9_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku9_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku9_1.Name = "txtKingaku9_1"
        Me.txtKingaku9_1.ReadOnly = True
        Me.txtKingaku9_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku9_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku9_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9_1.TabIndex = 15
        Me.txtKingaku9_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku9_1.Value = Nothing
        '
        'txtKingaku8_2
        '
        Me.txtKingaku8_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku8_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku8_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku8_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku8_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku8_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku8_2.Location = New System.Drawing.Point(578, 606)
        Me.txtKingaku8_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8_2.Name = "txtKingaku8_2"
        Me.txtKingaku8_2.ReadOnly = True
        Me.txtKingaku8_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku8_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku8_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_2.TabIndex = 24
        Me.txtKingaku8_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku8_2.Value = Nothing
        '
        'txtJigyoName2
        '
        Me.txtJigyoName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJigyoName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName2.Location = New System.Drawing.Point(581, 31)
        Me.txtJigyoName2.MaxLength = 18
        Me.txtJigyoName2.Name = "txtJigyoName2"
        Me.txtJigyoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtJigyoName2.Size = New System.Drawing.Size(150, 25)
        Me.txtJigyoName2.TabIndex = 16
        Me.txtJigyoName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoName1
        '
        Me.txtJigyoName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJigyoName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName1.Location = New System.Drawing.Point(403, 31)
        Me.txtJigyoName1.MaxLength = 18
        Me.txtJigyoName1.Name = "txtJigyoName1"
        Me.txtJigyoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtJigyoName1.Size = New System.Drawing.Size(150, 25)
        Me.txtJigyoName1.TabIndex = 6
        Me.txtJigyoName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKingaku8_1
        '
        Me.txtKingaku8_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku8_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku8_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku8_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku8_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku8_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku8_1.Location = New System.Drawing.Point(399, 606)
        Me.txtKingaku8_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8_1.Name = "txtKingaku8_1"
        Me.txtKingaku8_1.ReadOnly = True
        Me.txtKingaku8_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku8_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku8_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_1.TabIndex = 14
        Me.txtKingaku8_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku8_1.Value = Nothing
        '
        'txtKingaku7_2
        '
        Me.txtKingaku7_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku7_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku7_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku7_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku7_2.Location = New System.Drawing.Point(578, 530)
        Me.txtKingaku7_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7_2.Name = "txtKingaku7_2"
        Me.txtKingaku7_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku7_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_2.TabIndex = 23
        Me.txtKingaku7_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku7_2.Value = Nothing
        '
        'txtKingaku7_1
        '
        Me.txtKingaku7_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku7_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku7_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku7_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku7_1.Location = New System.Drawing.Point(399, 530)
        Me.txtKingaku7_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7_1.Name = "txtKingaku7_1"
        Me.txtKingaku7_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku7_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_1.TabIndex = 13
        Me.txtKingaku7_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku7_1.Value = Nothing
        '
        'txtKingaku5_2
        '
        Me.txtKingaku5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku5_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku5_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_2.Location = New System.Drawing.Point(578, 378)
        Me.txtKingaku5_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku5_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku5_2.Name = "txtKingaku5_2"
        Me.txtKingaku5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku5_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_2.TabIndex = 21
        Me.txtKingaku5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku5_2.Value = Nothing
        '
        'txtKingaku5_1
        '
        Me.txtKingaku5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku5_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku5_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_1.Location = New System.Drawing.Point(399, 378)
        Me.txtKingaku5_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku5_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku5_1.Name = "txtKingaku5_1"
        Me.txtKingaku5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku5_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_1.TabIndex = 11
        Me.txtKingaku5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku5_1.Value = Nothing
        '
        'txtKingaku4_2
        '
        Me.txtKingaku4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku4_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku4_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku4_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku4_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku4_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku4_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku4_2.Location = New System.Drawing.Point(578, 303)
        Me.txtKingaku4_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku4_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku4_2.Name = "txtKingaku4_2"
        Me.txtKingaku4_2.ReadOnly = True
        Me.txtKingaku4_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku4_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku4_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_2.TabIndex = 20
        Me.txtKingaku4_2.TabStop = False
        Me.txtKingaku4_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku4_2.Value = Nothing
        '
        'txtKingaku4_1
        '
        Me.txtKingaku4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku4_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku4_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku4_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku4_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku4_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku4_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku4_1.Location = New System.Drawing.Point(399, 303)
        Me.txtKingaku4_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku4_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku4_1.Name = "txtKingaku4_1"
        Me.txtKingaku4_1.ReadOnly = True
        Me.txtKingaku4_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku4_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku4_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_1.TabIndex = 10
        Me.txtKingaku4_1.TabStop = False
        Me.txtKingaku4_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku4_1.Value = Nothing
        '
        'txtKingaku3_2
        '
        Me.txtKingaku3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku3_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku3_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku3_2.Location = New System.Drawing.Point(578, 229)
        Me.txtKingaku3_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku3_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku3_2.Name = "txtKingaku3_2"
        Me.txtKingaku3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku3_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3_2.TabIndex = 19
        Me.txtKingaku3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku3_2.Value = Nothing
        '
        'txtKingaku3_1
        '
        Me.txtKingaku3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku3_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku3_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku3_1.Location = New System.Drawing.Point(399, 229)
        Me.txtKingaku3_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku3_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku3_1.Name = "txtKingaku3_1"
        Me.txtKingaku3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku3_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku3_1.TabIndex = 9
        Me.txtKingaku3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku3_1.Value = Nothing
        '
        'txtKingaku2_2
        '
        Me.txtKingaku2_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku2_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku2_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_2.Location = New System.Drawing.Point(578, 156)
        Me.txtKingaku2_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku2_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku2_2.Name = "txtKingaku2_2"
        Me.txtKingaku2_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku2_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku2_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_2.TabIndex = 18
        Me.txtKingaku2_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku2_2.Value = Nothing
        '
        'txtKingaku2_1
        '
        Me.txtKingaku2_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku2_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku2_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_1.Location = New System.Drawing.Point(399, 156)
        Me.txtKingaku2_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku2_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku2_1.Name = "txtKingaku2_1"
        Me.txtKingaku2_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.ApplyValue, GrapeCity.Win.Input.KeyActions.GoNextItem, GrapeCity.Win.Input.KeyActions.GoPreviousItem})
        Me.txtKingaku2_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku2_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherited, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_1.TabIndex = 8
        Me.txtKingaku2_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku2_1.Value = Nothing
    End Sub

End Class
