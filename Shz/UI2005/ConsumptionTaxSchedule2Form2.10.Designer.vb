Partial Public Class frmShzVR051Fuhyo21
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo2_1Kingaku22D
        '
        Me.txtFhyo2_1Kingaku22D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku22D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku22D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku22D.TabIndex = 63
        Me.txtFhyo2_1Kingaku22D.TabStop = False
        Me.txtFhyo2_1Kingaku22D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku22D.Value = Nothing
        '
        'txtFhyo2_1Kingaku21D
        '
        Me.txtFhyo2_1Kingaku21D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku21D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku21D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku21D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku21D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku21D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku21D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku21D.Location = New System.Drawing.Point(146, 871)
        Me.txtFhyo2_1Kingaku21D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku21D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku21D.Name = "txtFhyo2_1Kingaku21D"
        Me.txtFhyo2_1Kingaku21D.ReadOnly = True
        Me.txtFhyo2_1Kingaku21D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku21D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku21D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku21D.TabIndex = 59
        Me.txtFhyo2_1Kingaku21D.TabStop = False
        Me.txtFhyo2_1Kingaku21D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku21D.Value = Nothing
        '
        'txtFhyo2_1Kingaku20D
        '
        Me.txtFhyo2_1Kingaku20D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku20D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku20D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku20D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku20D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku20D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku20D.Location = New System.Drawing.Point(146, 830)
        Me.txtFhyo2_1Kingaku20D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku20D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku20D.Name = "txtFhyo2_1Kingaku20D"
        Me.txtFhyo2_1Kingaku20D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku20D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku20D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku20D.TabIndex = 55
        Me.txtFhyo2_1Kingaku20D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku20D.Value = Nothing
        '
        'txtFhyo2_1Kingaku19D
        '
        Me.txtFhyo2_1Kingaku19D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku19D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku19D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku19D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku19D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku19D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku19D.Location = New System.Drawing.Point(146, 789)
        Me.txtFhyo2_1Kingaku19D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku19D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku19D.Name = "txtFhyo2_1Kingaku19D"
        Me.txtFhyo2_1Kingaku19D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku19D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku19D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku19D.TabIndex = 51
        Me.txtFhyo2_1Kingaku19D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku19D.Value = Nothing
        '
        'txtFhyo2_1Kingaku18D
        '
        Me.txtFhyo2_1Kingaku18D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku18D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku18D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku18D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku18D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku18D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku18D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku18D.Location = New System.Drawing.Point(146, 748)
        Me.txtFhyo2_1Kingaku18D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku18D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku18D.Name = "txtFhyo2_1Kingaku18D"
        Me.txtFhyo2_1Kingaku18D.ReadOnly = True
        Me.txtFhyo2_1Kingaku18D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku18D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku18D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku18D.TabIndex = 47
        Me.txtFhyo2_1Kingaku18D.TabStop = False
        Me.txtFhyo2_1Kingaku18D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku18D.Value = Nothing
        '
        'txtFhyo2_1Kingaku17D
        '
        Me.txtFhyo2_1Kingaku17D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku17D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku17D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku17D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku17D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku17D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku17D.Location = New System.Drawing.Point(146, 707)
        Me.txtFhyo2_1Kingaku17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku17D.Name = "txtFhyo2_1Kingaku17D"
        Me.txtFhyo2_1Kingaku17D.ReadOnly = True
        Me.txtFhyo2_1Kingaku17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku17D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku17D.TabIndex = 43
        Me.txtFhyo2_1Kingaku17D.TabStop = False
        Me.txtFhyo2_1Kingaku17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku17D.Value = Nothing
        '
        'txtFhyo2_1Kingaku16D
        '
        Me.txtFhyo2_1Kingaku16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku16D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku16D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku16D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku16D.Location = New System.Drawing.Point(146, 666)
        Me.txtFhyo2_1Kingaku16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku16D.Name = "txtFhyo2_1Kingaku16D"
        Me.txtFhyo2_1Kingaku16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku16D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku16D.TabIndex = 39
        Me.txtFhyo2_1Kingaku16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku16D.Value = Nothing
        '
        'txtFhyo2_1Kingaku15D
        '
        Me.txtFhyo2_1Kingaku15D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku15D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku15D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku15D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku15D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku15D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""))
        Me.txtFhyo2_1Kingaku15D.Location = New System.Drawing.Point(146, 625)
        Me.txtFhyo2_1Kingaku15D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku15D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku15D.Name = "txtFhyo2_1Kingaku15D"
        Me.txtFhyo2_1Kingaku15D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku15D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku15D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku15D.TabIndex = 35
        Me.txtFhyo2_1Kingaku15D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku15D.Value = Nothing
        '
        'txtFhyo2_1Kingaku12D
        '
        Me.txtFhyo2_1Kingaku12D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku12D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku12D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku12D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku12D.Location = New System.Drawing.Point(146, 502)
        Me.txtFhyo2_1Kingaku12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku12D.Name = "txtFhyo2_1Kingaku12D"
        Me.txtFhyo2_1Kingaku12D.ReadOnly = True
        Me.txtFhyo2_1Kingaku12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku12D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12D.TabIndex = 25
        Me.txtFhyo2_1Kingaku12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku12D.Value = Nothing
        '
        'txtFhyo2_1Kingaku10D
        '
        Me.txtFhyo2_1Kingaku10D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku10D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku10D.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku10D.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku10D.Location = New System.Drawing.Point(146, 420)
        Me.txtFhyo2_1Kingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku10D.Name = "txtFhyo2_1Kingaku10D"
        Me.txtFhyo2_1Kingaku10D.ReadOnly = True
        Me.txtFhyo2_1Kingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku10D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku10D.TabIndex = 17
        Me.txtFhyo2_1Kingaku10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku10D.Value = Nothing
        '
        'lblTotalF1
        '
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Bottom"
        Me.lblTotalF1.Appearance = Appearance105
        Me.lblTotalF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalF1.JustifyPaddingLeft = 30
        Me.lblTotalF1.JustifyPaddingRight = 30
        Me.lblTotalF1.Location = New System.Drawing.Point(430, 2)
        Me.lblTotalF1.Name = "lblTotalF1"
        Me.lblTotalF1.Size = New System.Drawing.Size(142, 19)
        Me.lblTotalF1.TabIndex = 610
        Me.lblTotalF1.Text = "合計 Ｆ"
        '
        'lblTotalF2
        '
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Top"
        Me.lblTotalF2.Appearance = Appearance106
        Me.lblTotalF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalF2.JustifyPaddingLeft = 30
        Me.lblTotalF2.JustifyPaddingRight = 30
        Me.lblTotalF2.Location = New System.Drawing.Point(430, 21)
        Me.lblTotalF2.Name = "lblTotalF2"
        Me.lblTotalF2.Size = New System.Drawing.Size(142, 19)
        Me.lblTotalF2.TabIndex = 681
        Me.lblTotalF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        '
        'lblZeiritsuE1
        '
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuE1.Appearance = Appearance107
        Me.lblZeiritsuE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuE1.JustifyPaddingLeft = 30
        Me.lblZeiritsuE1.JustifyPaddingRight = 30
        Me.lblZeiritsuE1.Location = New System.Drawing.Point(287, 2)
        Me.lblZeiritsuE1.Name = "lblZeiritsuE1"
        Me.lblZeiritsuE1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuE1.TabIndex = 609
        Me.lblZeiritsuE1.Text = "税率7.8％適用分"
        '
        'lblZeiritsuE2
        '
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Top"
        Me.lblZeiritsuE2.Appearance = Appearance108
        Me.lblZeiritsuE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuE2.JustifyPaddingLeft = 30
        Me.lblZeiritsuE2.JustifyPaddingRight = 30
        Me.lblZeiritsuE2.Location = New System.Drawing.Point(287, 21)
        Me.lblZeiritsuE2.Name = "lblZeiritsuE2"
        Me.lblZeiritsuE2.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuE2.TabIndex = 680
        Me.lblZeiritsuE2.Text = "Ｅ"
        '
        'lblZeiritsuD1
        '
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuD1.Appearance = Appearance109
        Me.lblZeiritsuD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuD1.JustifyPaddingLeft = 30
        Me.lblZeiritsuD1.JustifyPaddingRight = 30
        Me.lblZeiritsuD1.Location = New System.Drawing.Point(144, 2)
        Me.lblZeiritsuD1.Name = "lblZeiritsuD1"
        Me.lblZeiritsuD1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuD1.TabIndex = 608
        Me.lblZeiritsuD1.Text = "税率6.24％適用分"
        '
        'lblZeiritsuX1
        '
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuX1.Appearance = Appearance110
        Me.lblZeiritsuX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuX1.JustifyPaddingLeft = 30
        Me.lblZeiritsuX1.JustifyPaddingRight = 30
        Me.lblZeiritsuX1.Location = New System.Drawing.Point(1, 2)
        Me.lblZeiritsuX1.Name = "lblZeiritsuX1"
        Me.lblZeiritsuX1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuX1.TabIndex = 607
        Me.lblZeiritsuX1.Text = "旧税率分小計"
        '
        'txtFhyo2_1Kingaku22X
        '
        Me.txtFhyo2_1Kingaku22X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku22X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku22X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku22X.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku22X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku22X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku22X.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku22X.Location = New System.Drawing.Point(3, 912)
        Me.txtFhyo2_1Kingaku22X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku22X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku22X.Name = "txtFhyo2_1Kingaku22X"
        Me.txtFhyo2_1Kingaku22X.ReadOnly = True
        Me.txtFhyo2_1Kingaku22X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku22X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku22X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku22X.TabIndex = 62
        Me.txtFhyo2_1Kingaku22X.TabStop = False
        Me.txtFhyo2_1Kingaku22X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku22X.Value = Nothing
        '
        'txtFhyo2_1Kingaku21X
        '
        Me.txtFhyo2_1Kingaku21X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku21X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku21X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku21X.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku21X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku21X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku21X.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku21X.Location = New System.Drawing.Point(3, 871)
        Me.txtFhyo2_1Kingaku21X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku21X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku21X.Name = "txtFhyo2_1Kingaku21X"
        Me.txtFhyo2_1Kingaku21X.ReadOnly = True
        Me.txtFhyo2_1Kingaku21X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveReverse})
        Me.txtFhyo2_1Kingaku21X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku21X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku21X.TabIndex = 58
        Me.txtFhyo2_1Kingaku21X.TabStop = False
        Me.txtFhyo2_1Kingaku21X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_1Kingaku21X.Value = Nothing
        '
        'txtFhyo2_1Kingaku17X
        '
        Me.txtFhyo2_1Kingaku17X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku17X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku17X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo2_1Kingaku17X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku17X.DisplayFormat = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku17X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku17X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku17X.Format = (New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""))
        Me.txtFhyo2_1Kingaku17X.Location = New System.Drawing.Point(3, 707)
        Me.txtFhyo2_1Kingaku17X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku17X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku17X.Name = "txtFhyo2_1Kingaku17X"
    End Sub

End Class
