Partial Class frmShz10PerFuhyo42
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.txtFhyo4_2Kingaku8X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku8X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku8X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8X.TabIndex = 35
        Me.txtFhyo4_2Kingaku8X.TabStop = False
        Me.txtFhyo4_2Kingaku8X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku8X.Value = Nothing
        '
        'txtFhyo4_2Kingaku8C
        '
        Me.txtFhyo4_2Kingaku8C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku8C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku8C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku8C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku8C.Location = New System.Drawing.Point(503, 356)
        Me.txtFhyo4_2Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku8C.Name = "txtFhyo4_2Kingaku8C"
        Me.txtFhyo4_2Kingaku8C.ReadOnly = True
        Me.txtFhyo4_2Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku8C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8C.TabIndex = 34
        Me.txtFhyo4_2Kingaku8C.TabStop = False
        Me.txtFhyo4_2Kingaku8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku8C.Value = Nothing
        '
        'txtFhyo4_2Kingaku8B
        '
        Me.txtFhyo4_2Kingaku8B.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku8B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku8B.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku8B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku8B.Location = New System.Drawing.Point(342, 356)
        Me.txtFhyo4_2Kingaku8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku8B.Name = "txtFhyo4_2Kingaku8B"
        Me.txtFhyo4_2Kingaku8B.ReadOnly = True
        Me.txtFhyo4_2Kingaku8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku8B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8B.TabIndex = 33
        Me.txtFhyo4_2Kingaku8B.TabStop = False
        Me.txtFhyo4_2Kingaku8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku8B.Value = Nothing
        '
        'txtFhyo4_2Kingaku8A
        '
        Me.txtFhyo4_2Kingaku8A.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku8A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku8A.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku8A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku8A.Location = New System.Drawing.Point(181, 356)
        Me.txtFhyo4_2Kingaku8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku8A.Name = "txtFhyo4_2Kingaku8A"
        Me.txtFhyo4_2Kingaku8A.ReadOnly = True
        Me.txtFhyo4_2Kingaku8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku8A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8A.TabIndex = 32
        Me.txtFhyo4_2Kingaku8A.TabStop = False
        Me.txtFhyo4_2Kingaku8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku8A.Value = Nothing
        '
        'txtFhyo4_2Kingaku7X
        '
        Me.txtFhyo4_2Kingaku7X.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku7X.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku7X.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku7X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku7X.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku7X.Location = New System.Drawing.Point(664, 316)
        Me.txtFhyo4_2Kingaku7X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku7X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku7X.Name = "txtFhyo4_2Kingaku7X"
        Me.txtFhyo4_2Kingaku7X.ReadOnly = True
        Me.txtFhyo4_2Kingaku7X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku7X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku7X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7X.TabIndex = 31
        Me.txtFhyo4_2Kingaku7X.TabStop = False
        Me.txtFhyo4_2Kingaku7X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku7X.Value = Nothing
        '
        'txtFhyo4_2Kingaku7C
        '
        Me.txtFhyo4_2Kingaku7C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku7C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku7C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku7C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku7C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku7C.Location = New System.Drawing.Point(503, 316)
        Me.txtFhyo4_2Kingaku7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku7C.Name = "txtFhyo4_2Kingaku7C"
        Me.txtFhyo4_2Kingaku7C.ReadOnly = True
        Me.txtFhyo4_2Kingaku7C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku7C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku7C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7C.TabIndex = 30
        Me.txtFhyo4_2Kingaku7C.TabStop = False
        Me.txtFhyo4_2Kingaku7C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku7C.Value = Nothing
        '
        'txtFhyo4_2Kingaku7B
        '
        Me.txtFhyo4_2Kingaku7B.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku7B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku7B.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku7B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku7B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku7B.Location = New System.Drawing.Point(342, 316)
        Me.txtFhyo4_2Kingaku7B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku7B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku7B.Name = "txtFhyo4_2Kingaku7B"
        Me.txtFhyo4_2Kingaku7B.ReadOnly = True
        Me.txtFhyo4_2Kingaku7B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku7B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku7B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7B.TabIndex = 29
        Me.txtFhyo4_2Kingaku7B.TabStop = False
        Me.txtFhyo4_2Kingaku7B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku7B.Value = Nothing
        '
        'txtFhyo4_2Kingaku7A
        '
        Me.txtFhyo4_2Kingaku7A.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku7A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku7A.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku7A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku7A.Location = New System.Drawing.Point(181, 316)
        Me.txtFhyo4_2Kingaku7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku7A.Name = "txtFhyo4_2Kingaku7A"
        Me.txtFhyo4_2Kingaku7A.ReadOnly = True
        Me.txtFhyo4_2Kingaku7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku7A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku7A.TabIndex = 28
        Me.txtFhyo4_2Kingaku7A.TabStop = False
        Me.txtFhyo4_2Kingaku7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku7A.Value = Nothing
        '
        'txtFhyo4_2Kingaku6X
        '
        Me.txtFhyo4_2Kingaku6X.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku6X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku6X.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku6X.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku6X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku6X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku6X.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku6X.Location = New System.Drawing.Point(664, 274)
        Me.txtFhyo4_2Kingaku6X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku6X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku6X.Name = "txtFhyo4_2Kingaku6X"
        Me.txtFhyo4_2Kingaku6X.ReadOnly = True
        Me.txtFhyo4_2Kingaku6X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku6X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku6X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6X.TabIndex = 27
        Me.txtFhyo4_2Kingaku6X.TabStop = False
        Me.txtFhyo4_2Kingaku6X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku6X.Value = Nothing
        '
        'txtFhyo4_2Kingaku6C
        '
        Me.txtFhyo4_2Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_2Kingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku6C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku6C.Location = New System.Drawing.Point(503, 274)
        Me.txtFhyo4_2Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku6C.Name = "txtFhyo4_2Kingaku6C"
        Me.txtFhyo4_2Kingaku6C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku6C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku6C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6C.TabIndex = 26
        Me.txtFhyo4_2Kingaku6C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku6C.Value = Nothing
        '
        'txtFhyo4_2Kingaku6B
        '
        Me.txtFhyo4_2Kingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku6B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_2Kingaku6B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku6B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku6B.Location = New System.Drawing.Point(342, 274)
        Me.txtFhyo4_2Kingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku6B.Name = "txtFhyo4_2Kingaku6B"
        Me.txtFhyo4_2Kingaku6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku6B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku6B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6B.TabIndex = 25
        Me.txtFhyo4_2Kingaku6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku6B.Value = Nothing
        '
        'txtFhyo4_2Kingaku6A
        '
        Me.txtFhyo4_2Kingaku6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku6A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_2Kingaku6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku6A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku6A.Location = New System.Drawing.Point(181, 274)
        Me.txtFhyo4_2Kingaku6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku6A.Name = "txtFhyo4_2Kingaku6A"
        Me.txtFhyo4_2Kingaku6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku6A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku6A.TabIndex = 24
        Me.txtFhyo4_2Kingaku6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku6A.Value = Nothing
        '
        'txtFhyo4_2Kingaku5X
        '
        Me.txtFhyo4_2Kingaku5X.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku5X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku5X.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku5X.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku5X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku5X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku5X.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku5X.Location = New System.Drawing.Point(664, 234)
        Me.txtFhyo4_2Kingaku5X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku5X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku5X.Name = "txtFhyo4_2Kingaku5X"
        Me.txtFhyo4_2Kingaku5X.ReadOnly = True
        Me.txtFhyo4_2Kingaku5X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku5X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku5X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku5X.TabIndex = 23
        Me.txtFhyo4_2Kingaku5X.TabStop = False
        Me.txtFhyo4_2Kingaku5X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku5X.Value = Nothing
        '
        'txtFhyo4_2Kingaku4X
        '
        Me.txtFhyo4_2Kingaku4X.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku4X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku4X.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku4X.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo4_2Kingaku4X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku4X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku4X.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku4X.Location = New System.Drawing.Point(664, 192)
        Me.txtFhyo4_2Kingaku4X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku4X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku4X.Name = "txtFhyo4_2Kingaku4X"
        Me.txtFhyo4_2Kingaku4X.ReadOnly = True
        Me.txtFhyo4_2Kingaku4X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku4X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku4X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4X.TabIndex = 19
        Me.txtFhyo4_2Kingaku4X.TabStop = False
        Me.txtFhyo4_2Kingaku4X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku4X.Value = Nothing
        '
        'txtFhyo4_2Kingaku4C
        '
        Me.txtFhyo4_2Kingaku4C.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo4_2Kingaku4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku4C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo4_2Kingaku4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku4C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo4_2Kingaku4C.Location = New System.Drawing.Point(503, 192)
    End Sub
End Class
