Partial Public Class frmShz8PerFuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo22Kingaku21A
        '
        Me.txtFhyo22Kingaku21A.Name = "txtFhyo22Kingaku21A"
        Me.txtFhyo22Kingaku21A.ReadOnly = True
        Me.txtFhyo22Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku21A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21A.TabIndex = 66
        Me.txtFhyo22Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku21A.Value = Nothing
        '
        'txtFhyo22Kingaku20A
        '
        Me.txtFhyo22Kingaku20A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku20A.Location = New System.Drawing.Point(3, 871)
        Me.txtFhyo22Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku20A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku20A.Name = "txtFhyo22Kingaku20A"
        Me.txtFhyo22Kingaku20A.ReadOnly = True
        Me.txtFhyo22Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku20A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20A.TabIndex = 62
        Me.txtFhyo22Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku20A.Value = Nothing
        '
        'txtFhyo22Kingaku22A
        '
        Me.txtFhyo22Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku22A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku22A.Location = New System.Drawing.Point(3, 953)
        Me.txtFhyo22Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku22A.Name = "txtFhyo22Kingaku22A"
        Me.txtFhyo22Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku22A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22A.TabIndex = 70
        Me.txtFhyo22Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku22A.Value = Nothing
        '
        'txtFhyo22Kingaku19A
        '
        Me.txtFhyo22Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku19A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku19A.Location = New System.Drawing.Point(3, 830)
        Me.txtFhyo22Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku19A.Name = "txtFhyo22Kingaku19A"
        Me.txtFhyo22Kingaku19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku19A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19A.TabIndex = 58
        Me.txtFhyo22Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku19A.Value = Nothing
        '
        'txtFhyo22Kingaku18A
        '
        Me.txtFhyo22Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku18A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku18A.Location = New System.Drawing.Point(3, 789)
        Me.txtFhyo22Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku18A.Name = "txtFhyo22Kingaku18A"
        Me.txtFhyo22Kingaku18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku18A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18A.TabIndex = 54
        Me.txtFhyo22Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku18A.Value = Nothing
        '
        'txtFhyo22Kingaku15A
        '
        Me.txtFhyo22Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku15A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku15A.Location = New System.Drawing.Point(3, 666)
        Me.txtFhyo22Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku15A.Name = "txtFhyo22Kingaku15A"
        Me.txtFhyo22Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku15A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15A.TabIndex = 42
        Me.txtFhyo22Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku15A.Value = Nothing
        '
        'txtFhyo22Kingaku14A
        '
        Me.txtFhyo22Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku14A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku14A.Location = New System.Drawing.Point(3, 625)
        Me.txtFhyo22Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku14A.Name = "txtFhyo22Kingaku14A"
        Me.txtFhyo22Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku14A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14A.TabIndex = 38
        Me.txtFhyo22Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku14A.Value = Nothing
        '
        'txtFhyo22Kingaku11A
        '
        Me.txtFhyo22Kingaku11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku11A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku11A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku11A.Location = New System.Drawing.Point(3, 502)
        Me.txtFhyo22Kingaku11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku11A.Name = "txtFhyo22Kingaku11A"
        Me.txtFhyo22Kingaku11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku11A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11A.TabIndex = 26
        Me.txtFhyo22Kingaku11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku11A.Value = Nothing
        '
        'txtFhyo22Kingaku10A
        '
        Me.txtFhyo22Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku10A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku10A.Location = New System.Drawing.Point(3, 461)
        Me.txtFhyo22Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku10A.Name = "txtFhyo22Kingaku10A"
        Me.txtFhyo22Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku10A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10A.TabIndex = 22
        Me.txtFhyo22Kingaku10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku10A.Value = Nothing
        '
        'txtFhyo22Kingaku9A
        '
        Me.txtFhyo22Kingaku9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku9A.Location = New System.Drawing.Point(3, 420)
        Me.txtFhyo22Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku9A.Name = "txtFhyo22Kingaku9A"
        Me.txtFhyo22Kingaku9A.ReadOnly = True
        Me.txtFhyo22Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku9A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9A.TabIndex = 18
        Me.txtFhyo22Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku9A.Value = Nothing
        '
        'txtFhyo22Kingaku17A
        '
        Me.txtFhyo22Kingaku17A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku17A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku17A.Location = New System.Drawing.Point(3, 748)
        Me.txtFhyo22Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku17A.Name = "txtFhyo22Kingaku17A"
        Me.txtFhyo22Kingaku17A.ReadOnly = True
        Me.txtFhyo22Kingaku17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku17A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17A.TabIndex = 50
        Me.txtFhyo22Kingaku17A.TabStop = False
        Me.txtFhyo22Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku17A.Value = Nothing
        '
        'txtFhyo22Kingaku16A
        '
        Me.txtFhyo22Kingaku16A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku16A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku16A.Location = New System.Drawing.Point(3, 707)
        Me.txtFhyo22Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku16A.Name = "txtFhyo22Kingaku16A"
        Me.txtFhyo22Kingaku16A.ReadOnly = True
        Me.txtFhyo22Kingaku16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku16A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16A.TabIndex = 46
        Me.txtFhyo22Kingaku16A.TabStop = False
        Me.txtFhyo22Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku16A.Value = Nothing
        '
        'txtFhyo22Kingaku12A
        '
        Me.txtFhyo22Kingaku12A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku12A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku12A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku12A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku12A.Location = New System.Drawing.Point(3, 543)
        Me.txtFhyo22Kingaku12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku12A.Name = "txtFhyo22Kingaku12A"
        Me.txtFhyo22Kingaku12A.ReadOnly = True
        Me.txtFhyo22Kingaku12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku12A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12A.TabIndex = 30
        Me.txtFhyo22Kingaku12A.TabStop = False
        Me.txtFhyo22Kingaku12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku12A.Value = Nothing
        '
        'txtFhyo22Kingaku13A
        '
        Me.txtFhyo22Kingaku13A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku13A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo22Kingaku13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku13A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku13A.Location = New System.Drawing.Point(3, 584)
        Me.txtFhyo22Kingaku13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku13A.Name = "txtFhyo22Kingaku13A"
        Me.txtFhyo22Kingaku13A.ReadOnly = True
        Me.txtFhyo22Kingaku13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku13A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13A.TabIndex = 34
        Me.txtFhyo22Kingaku13A.TabStop = False
        Me.txtFhyo22Kingaku13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo22Kingaku13A.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(143, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 987)
        Me.JalnorexLine31.TabIndex = 891
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(286, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 987)
        Me.JalnorexLine32.TabIndex = 892
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(429, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 987)
        Me.JalnorexLine33.TabIndex = 893
        Me.JalnorexLine33.TabStop = False
        '
        'lblTitle2
        '
        appearance331.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = appearance331
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(90, 28)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(400, 16)
        Me.lblTitle2.TabIndex = 537
        Me.lblTitle2.Text = "〔経過措置対象課税資産の譲渡等を含む課税期間用〕"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 860
        Me.uclFixGuide.TabStop = False
        '
        'txtFhyo22Kingaku1C
        '
        Me.txtFhyo22Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
