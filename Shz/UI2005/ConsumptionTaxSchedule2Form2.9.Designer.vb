Partial Class frmShzVR051Fuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'txtFhyo2_1Kingaku21E
        '
        Me.txtFhyo2_1Kingaku21E.Location = New System.Drawing.Point(289, 871)
        Me.txtFhyo2_1Kingaku21E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku21E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku21E.Name = "txtFhyo2_1Kingaku21E"
        Me.txtFhyo2_1Kingaku21E.ReadOnly = True
        Me.txtFhyo2_1Kingaku21E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku21E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku21E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku21E.TabIndex = 60
        Me.txtFhyo2_1Kingaku21E.TabStop = False
        Me.txtFhyo2_1Kingaku21E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku21E.Value = Nothing
        '
        'txtFhyo2_1Kingaku20E
        '
        Me.txtFhyo2_1Kingaku20E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku20E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku20E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku20E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku20E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku20E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku20E.Location = New System.Drawing.Point(289, 830)
        Me.txtFhyo2_1Kingaku20E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku20E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku20E.Name = "txtFhyo2_1Kingaku20E"
        Me.txtFhyo2_1Kingaku20E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku20E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku20E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku20E.TabIndex = 56
        Me.txtFhyo2_1Kingaku20E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku20E.Value = Nothing
        '
        'txtFhyo2_1Kingaku19E
        '
        Me.txtFhyo2_1Kingaku19E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku19E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku19E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku19E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku19E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku19E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku19E.Location = New System.Drawing.Point(289, 789)
        Me.txtFhyo2_1Kingaku19E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku19E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku19E.Name = "txtFhyo2_1Kingaku19E"
        Me.txtFhyo2_1Kingaku19E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku19E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku19E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku19E.TabIndex = 52
        Me.txtFhyo2_1Kingaku19E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku19E.Value = Nothing
        '
        'txtFhyo2_1Kingaku18E
        '
        Me.txtFhyo2_1Kingaku18E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku18E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku18E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku18E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku18E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku18E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku18E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku18E.Location = New System.Drawing.Point(289, 748)
        Me.txtFhyo2_1Kingaku18E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku18E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku18E.Name = "txtFhyo2_1Kingaku18E"
        Me.txtFhyo2_1Kingaku18E.ReadOnly = True
        Me.txtFhyo2_1Kingaku18E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku18E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku18E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku18E.TabIndex = 48
        Me.txtFhyo2_1Kingaku18E.TabStop = False
        Me.txtFhyo2_1Kingaku18E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku18E.Value = Nothing
        '
        'txtFhyo2_1Kingaku17E
        '
        Me.txtFhyo2_1Kingaku17E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku17E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku17E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku17E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku17E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku17E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku17E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku17E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku17E.Location = New System.Drawing.Point(289, 707)
        Me.txtFhyo2_1Kingaku17E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku17E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku17E.Name = "txtFhyo2_1Kingaku17E"
        Me.txtFhyo2_1Kingaku17E.ReadOnly = True
        Me.txtFhyo2_1Kingaku17E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku17E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku17E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku17E.TabIndex = 44
        Me.txtFhyo2_1Kingaku17E.TabStop = False
        Me.txtFhyo2_1Kingaku17E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku17E.Value = Nothing
        '
        'txtFhyo2_1Kingaku16E
        '
        Me.txtFhyo2_1Kingaku16E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku16E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku16E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku16E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku16E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku16E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku16E.Location = New System.Drawing.Point(289, 666)
        Me.txtFhyo2_1Kingaku16E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku16E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku16E.Name = "txtFhyo2_1Kingaku16E"
        Me.txtFhyo2_1Kingaku16E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku16E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku16E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku16E.TabIndex = 40
        Me.txtFhyo2_1Kingaku16E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku16E.Value = Nothing
        '
        'txtFhyo2_1Kingaku15E
        '
        Me.txtFhyo2_1Kingaku15E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku15E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku15E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku15E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku15E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku15E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku15E.Location = New System.Drawing.Point(289, 625)
        Me.txtFhyo2_1Kingaku15E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku15E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku15E.Name = "txtFhyo2_1Kingaku15E"
        Me.txtFhyo2_1Kingaku15E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku15E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku15E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku15E.TabIndex = 36
        Me.txtFhyo2_1Kingaku15E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku15E.Value = Nothing
        '
        'txtFhyo2_1Kingaku12E
        '
        Me.txtFhyo2_1Kingaku12E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku12E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku12E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12E.Location = New System.Drawing.Point(289, 502)
        Me.txtFhyo2_1Kingaku12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku12E.Name = "txtFhyo2_1Kingaku12E"
        Me.txtFhyo2_1Kingaku12E.ReadOnly = True
        Me.txtFhyo2_1Kingaku12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku12E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12E.TabIndex = 26
        Me.txtFhyo2_1Kingaku12E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku12E.Value = Nothing
        '
        'txtFhyo2_1Kingaku10E
        '
        Me.txtFhyo2_1Kingaku10E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku10E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku10E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku10E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku10E.Location = New System.Drawing.Point(289, 420)
        Me.txtFhyo2_1Kingaku10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku10E.Name = "txtFhyo2_1Kingaku10E"
        Me.txtFhyo2_1Kingaku10E.ReadOnly = True
        Me.txtFhyo2_1Kingaku10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku10E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku10E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku10E.TabIndex = 18
        Me.txtFhyo2_1Kingaku10E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku10E.Value = Nothing
        '
        'txtFhyo2_1Kingaku28D
        '
        Me.txtFhyo2_1Kingaku28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku28D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku28D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku28D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku28D.Location = New System.Drawing.Point(146, 1158)
        Me.txtFhyo2_1Kingaku28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku28D.Name = "txtFhyo2_1Kingaku28D"
        Me.txtFhyo2_1Kingaku28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku28D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku28D.TabIndex = 87
        Me.txtFhyo2_1Kingaku28D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku28D.Value = Nothing
        '
        'txtFhyo2_1Kingaku27D
        '
        Me.txtFhyo2_1Kingaku27D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku27D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku27D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku27D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku27D.Location = New System.Drawing.Point(146, 1117)
        Me.txtFhyo2_1Kingaku27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku27D.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku27D.Name = "txtFhyo2_1Kingaku27D"
        Me.txtFhyo2_1Kingaku27D.ReadOnly = True
        Me.txtFhyo2_1Kingaku27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku27D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku27D.TabIndex = 83
        Me.txtFhyo2_1Kingaku27D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku27D.Value = Nothing
        '
        'txtFhyo2_1Kingaku26D
        '
        Me.txtFhyo2_1Kingaku26D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku26D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku26D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku26D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku26D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku26D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku26D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku26D.Location = New System.Drawing.Point(146, 1076)
        Me.txtFhyo2_1Kingaku26D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku26D.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku26D.Name = "txtFhyo2_1Kingaku26D"
        Me.txtFhyo2_1Kingaku26D.ReadOnly = True
        Me.txtFhyo2_1Kingaku26D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku26D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku26D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku26D.TabIndex = 79
        Me.txtFhyo2_1Kingaku26D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku26D.Value = Nothing
        '
        'txtFhyo2_1Kingaku24D
        '
        Me.txtFhyo2_1Kingaku24D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku24D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku24D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku24D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku24D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku24D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku24D.Location = New System.Drawing.Point(146, 994)
        Me.txtFhyo2_1Kingaku24D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku24D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku24D.Name = "txtFhyo2_1Kingaku24D"
        Me.txtFhyo2_1Kingaku24D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku24D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku24D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku24D.TabIndex = 71
        Me.txtFhyo2_1Kingaku24D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku24D.Value = Nothing
        '
        'txtFhyo2_1Kingaku23D
        '
        Me.txtFhyo2_1Kingaku23D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku23D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku23D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku23D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku23D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku23D.Location = New System.Drawing.Point(146, 953)
        Me.txtFhyo2_1Kingaku23D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku23D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku23D.Name = "txtFhyo2_1Kingaku23D"
        Me.txtFhyo2_1Kingaku23D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku23D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku23D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23D.TabIndex = 67
        Me.txtFhyo2_1Kingaku23D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku23D.Value = Nothing
        '
        'txtFhyo2_1Kingaku22D
        '
        Me.txtFhyo2_1Kingaku22D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku22D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku22D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku22D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku22D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku22D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku22D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku22D.Location = New System.Drawing.Point(146, 912)
        Me.txtFhyo2_1Kingaku22D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku22D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku22D.Name = "txtFhyo2_1Kingaku22D"
        Me.txtFhyo2_1Kingaku22D.ReadOnly = True
    End Sub

End Class
