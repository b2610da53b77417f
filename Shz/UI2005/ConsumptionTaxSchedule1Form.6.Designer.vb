Partial Class frmShzV272Fuhyo1
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'txtFhyo1Kingaku5_1D
        '
        Me.txtFhyo1Kingaku5_1D.ReadOnly = True
        Me.txtFhyo1Kingaku5_1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5_1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5_1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1D.TabIndex = 29
        Me.txtFhyo1Kingaku5_1D.TabStop = False
        Me.txtFhyo1Kingaku5_1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5_1D.Value = Nothing
        '
        'txtFhyo1Kingaku5_1C
        '
        Me.txtFhyo1Kingaku5_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5_1C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku5_1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5_1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_1C.Location = New System.Drawing.Point(503, 293)
        Me.txtFhyo1Kingaku5_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5_1C.Name = "txtFhyo1Kingaku5_1C"
        Me.txtFhyo1Kingaku5_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1C.TabIndex = 28
        Me.txtFhyo1Kingaku5_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5_1C.Value = Nothing
        '
        'txtFhyo1Kingaku5_1B
        '
        Me.txtFhyo1Kingaku5_1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5_1B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku5_1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5_1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_1B.Location = New System.Drawing.Point(342, 293)
        Me.txtFhyo1Kingaku5_1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5_1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5_1B.Name = "txtFhyo1Kingaku5_1B"
        Me.txtFhyo1Kingaku5_1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5_1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5_1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1B.TabIndex = 27
        Me.txtFhyo1Kingaku5_1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5_1B.Value = Nothing
        '
        'txtFhyo1Kingaku5_1A
        '
        Me.txtFhyo1Kingaku5_1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5_1A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku5_1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5_1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_1A.Location = New System.Drawing.Point(181, 293)
        Me.txtFhyo1Kingaku5_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5_1A.Name = "txtFhyo1Kingaku5_1A"
        Me.txtFhyo1Kingaku5_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1A.TabIndex = 26
        Me.txtFhyo1Kingaku5_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5_1A.Value = Nothing
        '
        'txtFhyo1Kingaku5D
        '
        Me.txtFhyo1Kingaku5D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku5D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5D.Location = New System.Drawing.Point(664, 252)
        Me.txtFhyo1Kingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5D.Name = "txtFhyo1Kingaku5D"
        Me.txtFhyo1Kingaku5D.ReadOnly = True
        Me.txtFhyo1Kingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5D.TabIndex = 25
        Me.txtFhyo1Kingaku5D.TabStop = False
        Me.txtFhyo1Kingaku5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5D.Value = Nothing
        '
        'txtFhyo1Kingaku4D
        '
        Me.txtFhyo1Kingaku4D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku4D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku4D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4D.Location = New System.Drawing.Point(664, 211)
        Me.txtFhyo1Kingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku4D.Name = "txtFhyo1Kingaku4D"
        Me.txtFhyo1Kingaku4D.ReadOnly = True
        Me.txtFhyo1Kingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku4D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4D.TabIndex = 21
        Me.txtFhyo1Kingaku4D.TabStop = False
        Me.txtFhyo1Kingaku4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku4D.Value = Nothing
        '
        'txtFhyo1Kingaku4C
        '
        Me.txtFhyo1Kingaku4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku4C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku4C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4C.Location = New System.Drawing.Point(503, 211)
        Me.txtFhyo1Kingaku4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku4C.Name = "txtFhyo1Kingaku4C"
        Me.txtFhyo1Kingaku4C.ReadOnly = True
        Me.txtFhyo1Kingaku4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku4C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4C.TabIndex = 20
        Me.txtFhyo1Kingaku4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku4C.Value = Nothing
        '
        'txtFhyo1Kingaku4B
        '
        Me.txtFhyo1Kingaku4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku4B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku4B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4B.Location = New System.Drawing.Point(342, 211)
        Me.txtFhyo1Kingaku4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku4B.Name = "txtFhyo1Kingaku4B"
        Me.txtFhyo1Kingaku4B.ReadOnly = True
        Me.txtFhyo1Kingaku4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku4B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4B.TabIndex = 19
        Me.txtFhyo1Kingaku4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku4B.Value = Nothing
        '
        'txtFhyo1Kingaku4A
        '
        Me.txtFhyo1Kingaku4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku4A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku4A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku4A.Location = New System.Drawing.Point(181, 211)
        Me.txtFhyo1Kingaku4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku4A.Name = "txtFhyo1Kingaku4A"
        Me.txtFhyo1Kingaku4A.ReadOnly = True
        Me.txtFhyo1Kingaku4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku4A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku4A.TabIndex = 18
        Me.txtFhyo1Kingaku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku4A.Value = Nothing
        '
        'txtFhyo1Kingaku3D
        '
        Me.txtFhyo1Kingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku3D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku3D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3D.Location = New System.Drawing.Point(664, 170)
        Me.txtFhyo1Kingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku3D.Name = "txtFhyo1Kingaku3D"
        Me.txtFhyo1Kingaku3D.ReadOnly = True
        Me.txtFhyo1Kingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku3D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3D.TabIndex = 17
        Me.txtFhyo1Kingaku3D.TabStop = False
        Me.txtFhyo1Kingaku3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku3D.Value = Nothing
        '
        'txtFhyo1Kingaku3C
        '
        Me.txtFhyo1Kingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3C.Location = New System.Drawing.Point(503, 170)
        Me.txtFhyo1Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku3C.Name = "txtFhyo1Kingaku3C"
        Me.txtFhyo1Kingaku3C.ReadOnly = True
        Me.txtFhyo1Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3C.TabIndex = 16
        Me.txtFhyo1Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku3C.Value = Nothing
        '
        'txtFhyo1Kingaku3B
        '
        Me.txtFhyo1Kingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3B.Location = New System.Drawing.Point(342, 170)
        Me.txtFhyo1Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku3B.Name = "txtFhyo1Kingaku3B"
        Me.txtFhyo1Kingaku3B.ReadOnly = True
        Me.txtFhyo1Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3B.TabIndex = 15
        Me.txtFhyo1Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku3B.Value = Nothing
        '
        'txtFhyo1Kingaku3A
        '
        Me.txtFhyo1Kingaku3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3A.Location = New System.Drawing.Point(181, 170)
        Me.txtFhyo1Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku3A.Name = "txtFhyo1Kingaku3A"
        Me.txtFhyo1Kingaku3A.ReadOnly = True
        Me.txtFhyo1Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3A.TabIndex = 14
        Me.txtFhyo1Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku3A.Value = Nothing
        '
        'txtFhyo1Kingaku1_1D
        '
        Me.txtFhyo1Kingaku1_1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1_1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1_1D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku1_1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1_1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1_1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_1D.Location = New System.Drawing.Point(664, 49)
        Me.txtFhyo1Kingaku1_1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1_1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1_1D.Name = "txtFhyo1Kingaku1_1D"
        Me.txtFhyo1Kingaku1_1D.ReadOnly = True
        Me.txtFhyo1Kingaku1_1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku1_1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku1_1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1D.TabIndex = 7
        Me.txtFhyo1Kingaku1_1D.TabStop = False
        Me.txtFhyo1Kingaku1_1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1_1D.Value = Nothing
        '
        'txtFhyo1Kingaku1_1C
        '
        Me.txtFhyo1Kingaku1_1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku1_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1_1C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo1Kingaku1_1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1_1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_1C.Location = New System.Drawing.Point(503, 49)
        Me.txtFhyo1Kingaku1_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1_1C.Name = "txtFhyo1Kingaku1_1C"
        Me.txtFhyo1Kingaku1_1C.ReadOnly = True
    End Sub

End Class
