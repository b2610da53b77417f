Partial Class frmShzVR051Fuhyo23
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo2_3Kingaku12C
        '
        Me.txtFhyo2_3Kingaku12C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12C.TabIndex = 23
        Me.txtFhyo2_3Kingaku12C.TabStop = False
        Me.txtFhyo2_3Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku12C.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(0, 1108)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(459, 1)
        Me.JalnorexLine64.TabIndex = 905
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 1149)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(459, 1)
        Me.JalnorexLine33.TabIndex = 904
        Me.JalnorexLine33.TabStop = False
        '
        'txtFhyo2_3Kingaku25C
        '
        Me.txtFhyo2_3Kingaku25C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku25C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku25C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku25C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku25C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku25C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku25C.Location = New System.Drawing.Point(314, 1035)
        Me.txtFhyo2_3Kingaku25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku25C.Name = "txtFhyo2_3Kingaku25C"
        Me.txtFhyo2_3Kingaku25C.ReadOnly = True
        Me.txtFhyo2_3Kingaku25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku25C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku25C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25C.TabIndex = 60
        Me.txtFhyo2_3Kingaku25C.TabStop = False
        Me.txtFhyo2_3Kingaku25C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku25C.Value = Nothing
        '
        'txtFhyo2_3Kingaku25B
        '
        Me.txtFhyo2_3Kingaku25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku25B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku25B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku25B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku25B.Location = New System.Drawing.Point(161, 1035)
        Me.txtFhyo2_3Kingaku25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku25B.Name = "txtFhyo2_3Kingaku25B"
        Me.txtFhyo2_3Kingaku25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku25B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25B.TabIndex = 59
        Me.txtFhyo2_3Kingaku25B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku25B.Value = Nothing
        '
        'txtFhyo2_3Kingaku25A
        '
        Me.txtFhyo2_3Kingaku25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku25A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku25A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku25A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku25A.Location = New System.Drawing.Point(8, 1035)
        Me.txtFhyo2_3Kingaku25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku25A.Name = "txtFhyo2_3Kingaku25A"
        Me.txtFhyo2_3Kingaku25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku25A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25A.TabIndex = 58
        Me.txtFhyo2_3Kingaku25A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku25A.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(459, 1)
        Me.JalnorexLine56.TabIndex = 903
        Me.JalnorexLine56.TabStop = False
        '
        'txtFhyo2_3Kingaku9B
        '
        Me.txtFhyo2_3Kingaku9B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9B.Location = New System.Drawing.Point(161, 379)
        Me.txtFhyo2_3Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku9B.Name = "txtFhyo2_3Kingaku9B"
        Me.txtFhyo2_3Kingaku9B.ReadOnly = True
        Me.txtFhyo2_3Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku9B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9B.TabIndex = 13
        Me.txtFhyo2_3Kingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku9B.Value = Nothing
        '
        'txtFhyo2_3Kingaku9A
        '
        Me.txtFhyo2_3Kingaku9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9A.Location = New System.Drawing.Point(8, 379)
        Me.txtFhyo2_3Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku9A.Name = "txtFhyo2_3Kingaku9A"
        Me.txtFhyo2_3Kingaku9A.ReadOnly = True
        Me.txtFhyo2_3Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku9A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9A.TabIndex = 12
        Me.txtFhyo2_3Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku9A.Value = Nothing
        '
        'txtFhyo2_3Kingaku1B
        '
        Me.txtFhyo2_3Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1B.Location = New System.Drawing.Point(161, 57)
        Me.txtFhyo2_3Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku1B.Name = "txtFhyo2_3Kingaku1B"
        Me.txtFhyo2_3Kingaku1B.ReadOnly = True
        Me.txtFhyo2_3Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku1B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1B.TabIndex = 2
        Me.txtFhyo2_3Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku1B.Value = Nothing
        '
        'txtFhyo2_3Kingaku1A
        '
        Me.txtFhyo2_3Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1A.Location = New System.Drawing.Point(8, 57)
        Me.txtFhyo2_3Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku1A.Name = "txtFhyo2_3Kingaku1A"
        Me.txtFhyo2_3Kingaku1A.ReadOnly = True
        Me.txtFhyo2_3Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku1A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1A.TabIndex = 1
        Me.txtFhyo2_3Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku1A.Value = Nothing
        '
        'txtFhyo2_3Kingaku14C
        '
        Me.txtFhyo2_3Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku14C.Location = New System.Drawing.Point(314, 584)
        Me.txtFhyo2_3Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku14C.Name = "txtFhyo2_3Kingaku14C"
        Me.txtFhyo2_3Kingaku14C.ReadOnly = True
        Me.txtFhyo2_3Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku14C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14C.TabIndex = 27
        Me.txtFhyo2_3Kingaku14C.TabStop = False
        Me.txtFhyo2_3Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku14C.Value = Nothing
        '
        'txtFhyo2_3Kingaku13C
        '
        Me.txtFhyo2_3Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku13C.Location = New System.Drawing.Point(314, 543)
        Me.txtFhyo2_3Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku13C.Name = "txtFhyo2_3Kingaku13C"
        Me.txtFhyo2_3Kingaku13C.ReadOnly = True
        Me.txtFhyo2_3Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku13C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13C.TabIndex = 25
        Me.txtFhyo2_3Kingaku13C.TabStop = False
        Me.txtFhyo2_3Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku13C.Value = Nothing
        '
        'txtFhyo2_3Kingaku14B
        '
        Me.txtFhyo2_3Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku14B.Location = New System.Drawing.Point(161, 584)
        Me.txtFhyo2_3Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku14B.Name = "txtFhyo2_3Kingaku14B"
        Me.txtFhyo2_3Kingaku14B.ReadOnly = True
        Me.txtFhyo2_3Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku14B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14B.TabIndex = 26
        Me.txtFhyo2_3Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku14B.Value = Nothing
        '
        'txtFhyo2_3Kingaku13B
        '
        Me.txtFhyo2_3Kingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku13B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku13B.Location = New System.Drawing.Point(161, 543)
        Me.txtFhyo2_3Kingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku13B.Name = "txtFhyo2_3Kingaku13B"
        Me.txtFhyo2_3Kingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku13B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13B.TabIndex = 24
        Me.txtFhyo2_3Kingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku13B.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(459, 1)
        Me.JalnorexLine69.TabIndex = 898
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(0, 1026)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(459, 1)
        Me.JalnorexLine68.TabIndex = 897
        Me.JalnorexLine68.TabStop = False
        '
        'lblZeiritsuA2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblZeiritsuA2.Appearance = Appearance1
        Me.lblZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA2.JustifyPaddingLeft = 30
        Me.lblZeiritsuA2.JustifyPaddingRight = 30
        Me.lblZeiritsuA2.Location = New System.Drawing.Point(1, 21)
        Me.lblZeiritsuA2.Name = "lblZeiritsuA2"
        Me.lblZeiritsuA2.Size = New System.Drawing.Size(152, 19)
        Me.lblZeiritsuA2.TabIndex = 677
        Me.lblZeiritsuA2.Text = "Ａ"
        '
        'txtFhyo2_3Kingaku1C
        '
        Me.txtFhyo2_3Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_3Kingaku1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1C.Location = New System.Drawing.Point(314, 57)
        Me.txtFhyo2_3Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku1C.Name = "txtFhyo2_3Kingaku1C"
        Me.txtFhyo2_3Kingaku1C.ReadOnly = True
        Me.txtFhyo2_3Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku1C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1C.TabIndex = 3
        Me.txtFhyo2_3Kingaku1C.TabStop = False
        Me.txtFhyo2_3Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku1C.Value = Nothing
        '
        'YenLabel3
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.YenLabel3.Appearance = Appearance2
        Me.YenLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel3.Location = New System.Drawing.Point(439, 43)
        Me.YenLabel3.Name = "lblYen3"
        Me.YenLabel3.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel3.TabIndex = 895
        Me.YenLabel3.Text = "円"
        '
        'YenLabel2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.YenLabel2.Appearance = Appearance3
        Me.YenLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
