Partial Public Class frmShzV272Fuhyo22
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'txtFhyo22Kingaku23A
        '
        Me.txtFhyo22Kingaku23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku23A.Value = Nothing
        '
        'txtFhyo22Kingaku22A
        '
        Me.txtFhyo22Kingaku22A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku22A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku22A.Location = New System.Drawing.Point(3, 953)
        Me.txtFhyo22Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku22A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku22A.Name = "txtFhyo22Kingaku22A"
        Me.txtFhyo22Kingaku22A.ReadOnly = True
        Me.txtFhyo22Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku22A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22A.TabIndex = 66
        Me.txtFhyo22Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku22A.Value = Nothing
        '
        'txtFhyo22Kingaku24A
        '
        Me.txtFhyo22Kingaku24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku24A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku24A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku24A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku24A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku24A.Location = New System.Drawing.Point(3, 1035)
        Me.txtFhyo22Kingaku24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku24A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku24A.Name = "txtFhyo22Kingaku24A"
        Me.txtFhyo22Kingaku24A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku24A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku24A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku24A.TabIndex = 74
        Me.txtFhyo22Kingaku24A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku24A.Value = Nothing
        '
        'txtFhyo22Kingaku21A
        '
        Me.txtFhyo22Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku21A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku21A.Location = New System.Drawing.Point(3, 912)
        Me.txtFhyo22Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku21A.Name = "txtFhyo22Kingaku21A"
        Me.txtFhyo22Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku21A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21A.TabIndex = 62
        Me.txtFhyo22Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku21A.Value = Nothing
        '
        'txtFhyo22Kingaku20A
        '
        Me.txtFhyo22Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku20A.Location = New System.Drawing.Point(3, 871)
        Me.txtFhyo22Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku20A.Name = "txtFhyo22Kingaku20A"
        Me.txtFhyo22Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku20A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20A.TabIndex = 58
        Me.txtFhyo22Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku20A.Value = Nothing
        '
        'txtFhyo22Kingaku17A
        '
        Me.txtFhyo22Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku17A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku17A.Location = New System.Drawing.Point(3, 748)
        Me.txtFhyo22Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku17A.Name = "txtFhyo22Kingaku17A"
        Me.txtFhyo22Kingaku17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku17A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17A.TabIndex = 46
        Me.txtFhyo22Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku17A.Value = Nothing
        '
        'txtFhyo22Kingaku16A
        '
        Me.txtFhyo22Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku16A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku16A.Location = New System.Drawing.Point(3, 707)
        Me.txtFhyo22Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku16A.Name = "txtFhyo22Kingaku16A"
        Me.txtFhyo22Kingaku16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku16A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16A.TabIndex = 42
        Me.txtFhyo22Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku16A.Value = Nothing
        '
        'txtFhyo22Kingaku13A
        '
        Me.txtFhyo22Kingaku13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku13A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku13A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku13A.Location = New System.Drawing.Point(3, 584)
        Me.txtFhyo22Kingaku13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku13A.Name = "txtFhyo22Kingaku13A"
        Me.txtFhyo22Kingaku13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku13A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku13A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13A.TabIndex = 30
        Me.txtFhyo22Kingaku13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku13A.Value = Nothing
        '
        'txtFhyo22Kingaku12A
        '
        Me.txtFhyo22Kingaku12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku12A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku12A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku12A.Location = New System.Drawing.Point(3, 543)
        Me.txtFhyo22Kingaku12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku12A.Name = "txtFhyo22Kingaku12A"
        Me.txtFhyo22Kingaku12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku12A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku12A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12A.TabIndex = 26
        Me.txtFhyo22Kingaku12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku12A.Value = Nothing
        '
        'txtFhyo22Kingaku9A
        '
        Me.txtFhyo22Kingaku9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku9A.Location = New System.Drawing.Point(3, 420)
        Me.txtFhyo22Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku9A.Name = "txtFhyo22Kingaku9A"
        Me.txtFhyo22Kingaku9A.ReadOnly = True
        Me.txtFhyo22Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku9A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9A.TabIndex = 18
        Me.txtFhyo22Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku9A.Value = Nothing
        '
        'txtFhyo22Kingaku19A
        '
        Me.txtFhyo22Kingaku19A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku19A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku19A.Location = New System.Drawing.Point(3, 830)
        Me.txtFhyo22Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku19A.Name = "txtFhyo22Kingaku19A"
        Me.txtFhyo22Kingaku19A.ReadOnly = True
        Me.txtFhyo22Kingaku19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku19A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19A.TabIndex = 54
        Me.txtFhyo22Kingaku19A.TabStop = False
        Me.txtFhyo22Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku19A.Value = Nothing
        '
        'txtFhyo22Kingaku18A
        '
        Me.txtFhyo22Kingaku18A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku18A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku18A.Location = New System.Drawing.Point(3, 789)
        Me.txtFhyo22Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku18A.Name = "txtFhyo22Kingaku18A"
        Me.txtFhyo22Kingaku18A.ReadOnly = True
        Me.txtFhyo22Kingaku18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku18A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18A.TabIndex = 50
        Me.txtFhyo22Kingaku18A.TabStop = False
        Me.txtFhyo22Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku18A.Value = Nothing
        '
        'txtFhyo22Kingaku14A
        '
        Me.txtFhyo22Kingaku14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku14A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku14A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku14A.Location = New System.Drawing.Point(3, 625)
        Me.txtFhyo22Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku14A.Name = "txtFhyo22Kingaku14A"
        Me.txtFhyo22Kingaku14A.ReadOnly = True
        Me.txtFhyo22Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFhyo22Kingaku14A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Default, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14A.TabIndex = 34
        Me.txtFhyo22Kingaku14A.TabStop = False
        Me.txtFhyo22Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku14A.Value = Nothing
        '
        'txtFhyo22Kingaku15A
        '
        Me.txtFhyo22Kingaku15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo22Kingaku15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
