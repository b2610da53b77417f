Partial Class frmShz10PerKazeiFudosan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtFudosanKazei10E
        '
        Me.txtFudosanKazei10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10E.Location = New System.Drawing.Point(748, 470)
        Me.txtFudosanKazei10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10E.Name = "txtFudosanKazei10E"
        Me.txtFudosanKazei10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei10E.Size = New System.Drawing.Size(139, 24)
        Me.txtFudosanKazei10E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10E.TabIndex = 46
        Me.txtFudosanKazei10E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei10E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10E.Value = Nothing
        '
        'txtFudosanKazei10D
        '
        Me.txtFudosanKazei10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10D.Location = New System.Drawing.Point(605, 470)
        Me.txtFudosanKazei10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10D.Name = "txtFudosanKazei10D"
        Me.txtFudosanKazei10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei10D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10D.TabIndex = 45
        Me.txtFudosanKazei10D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10D.Value = Nothing
        '
        'txtFudosanKazei10A
        '
        Me.txtFudosanKazei10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10A.Location = New System.Drawing.Point(176, 471)
        Me.txtFudosanKazei10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10A.Name = "txtFudosanKazei10A"
        Me.txtFudosanKazei10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei10A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10A.TabIndex = 42
        Me.txtFudosanKazei10A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10A.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine21.Location = New System.Drawing.Point(27, 502)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine21.TabIndex = 1234
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine22.Location = New System.Drawing.Point(27, 461)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine22.TabIndex = 1230
        Me.JalnorexLine22.TabStop = False
        '
        'txtFudosanKazei9B
        '
        Me.txtFudosanKazei9B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei9B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei9B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei9B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei9B.Location = New System.Drawing.Point(320, 429)
        Me.txtFudosanKazei9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei9B.Name = "txtFudosanKazei9B"
        Me.txtFudosanKazei9B.ReadOnly = True
        Me.txtFudosanKazei9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei9B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9B.TabIndex = 41
        Me.txtFudosanKazei9B.TabStop = False
        Me.txtFudosanKazei9B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei9B.Value = Nothing
        '
        'txtFudosanKazei9A
        '
        Me.txtFudosanKazei9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei9A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei9A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei9A.Location = New System.Drawing.Point(176, 429)
        Me.txtFudosanKazei9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei9A.Name = "txtFudosanKazei9A"
        Me.txtFudosanKazei9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei9A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9A.TabIndex = 40
        Me.txtFudosanKazei9A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei9A.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(27, 420)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine23.TabIndex = 1229
        Me.JalnorexLine23.TabStop = False
        '
        'txtFudosanKazei7C
        '
        Me.txtFudosanKazei7C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei7C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei7C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei7C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei7C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei7C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei7C.Location = New System.Drawing.Point(462, 348)
        Me.txtFudosanKazei7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei7C.Name = "txtFudosanKazei7C"
        Me.txtFudosanKazei7C.ReadOnly = True
        Me.txtFudosanKazei7C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei7C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei7C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7C.TabIndex = 34
        Me.txtFudosanKazei7C.TabStop = False
        Me.txtFudosanKazei7C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei7C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei7C.Value = Nothing
        '
        'txtFudosanKazei7E
        '
        Me.txtFudosanKazei7E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei7E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei7E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei7E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei7E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei7E.Location = New System.Drawing.Point(748, 348)
        Me.txtFudosanKazei7E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei7E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei7E.Name = "txtFudosanKazei7E"
        Me.txtFudosanKazei7E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei7E.Size = New System.Drawing.Size(139, 24)
        Me.txtFudosanKazei7E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7E.TabIndex = 36
        Me.txtFudosanKazei7E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei7E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei7E.Value = Nothing
        '
        'txtFudosanKazei7D
        '
        Me.txtFudosanKazei7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei7D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei7D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei7D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei7D.Location = New System.Drawing.Point(605, 348)
        Me.txtFudosanKazei7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei7D.Name = "txtFudosanKazei7D"
        Me.txtFudosanKazei7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei7D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7D.TabIndex = 35
        Me.txtFudosanKazei7D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei7D.Value = Nothing
        '
        'txtFudosanKazei8A
        '
        Me.txtFudosanKazei8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei8A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei8A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei8A.Location = New System.Drawing.Point(176, 388)
        Me.txtFudosanKazei8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei8A.Name = "txtFudosanKazei8A"
        Me.txtFudosanKazei8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei8A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei8A.TabIndex = 38
        Me.txtFudosanKazei8A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei8A.Value = Nothing
        '
        'txtFudosanKazei7A
        '
        Me.txtFudosanKazei7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei7A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei7A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei7A.Location = New System.Drawing.Point(176, 348)
        Me.txtFudosanKazei7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei7A.Name = "txtFudosanKazei7A"
        Me.txtFudosanKazei7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei7A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7A.TabIndex = 33
        Me.txtFudosanKazei7A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei7A.Value = Nothing
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(27, 379)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine20.TabIndex = 1221
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(27, 338)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine18.TabIndex = 1212
        Me.JalnorexLine18.TabStop = False
        '
        'txtFudosanKazei5B
        '
        Me.txtFudosanKazei5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.Location = New System.Drawing.Point(319, 265)
        Me.txtFudosanKazei5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5B.Name = "txtFudosanKazei5B"
        Me.txtFudosanKazei5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.TabIndex = 26
        Me.txtFudosanKazei5B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5B.Value = Nothing
        '
        'txtFudosanKazei5C
        '
        Me.txtFudosanKazei5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei5C.Location = New System.Drawing.Point(462, 265)
        Me.txtFudosanKazei5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5C.Name = "txtFudosanKazei5C"
        Me.txtFudosanKazei5C.ReadOnly = True
        Me.txtFudosanKazei5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.TabIndex = 27
        Me.txtFudosanKazei5C.TabStop = False
        Me.txtFudosanKazei5C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5C.Value = Nothing
        '
        'txtFudosanKazei5E
        '
        Me.txtFudosanKazei5E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei5E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5E.Location = New System.Drawing.Point(748, 265)
        Me.txtFudosanKazei5E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5E.Name = "txtFudosanKazei5E"
        Me.txtFudosanKazei5E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5E.Size = New System.Drawing.Size(139, 24)
        Me.txtFudosanKazei5E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5E.TabIndex = 29
        Me.txtFudosanKazei5E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5E.Value = Nothing
        '
        'txtFudosanKazei5D
        '
        Me.txtFudosanKazei5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5D.Location = New System.Drawing.Point(605, 265)
        Me.txtFudosanKazei5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5D.Name = "txtFudosanKazei5D"
        Me.txtFudosanKazei5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5D.TabIndex = 28
        Me.txtFudosanKazei5D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5D.Value = Nothing
        '
        'txtFudosanKazei6A
        '
        Me.txtFudosanKazei6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei6A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFudosanKazei6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei6A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")

    End Sub

End Class
