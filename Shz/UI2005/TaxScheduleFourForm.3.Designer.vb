Partial Public Class frmShz8PerFuhyo4

    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtFhyo4Kingaku15D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku15D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku15D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku15D.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku15D.Location = New System.Drawing.Point(664, 604)
        Me.txtFhyo4Kingaku15D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku15D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku15D.Name = "txtFhyo4Kingaku15D"
        Me.txtFhyo4Kingaku15D.ReadOnly = True
        Me.txtFhyo4Kingaku15D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku15D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku15D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku15D.TabIndex = 49
        Me.txtFhyo4Kingaku15D.TabStop = False
        Me.txtFhyo4Kingaku15D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku15D.Value = Nothing
        '
        'txtFhyo4Kingaku15C
        '
        Me.txtFhyo4Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku15C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku15C.Location = New System.Drawing.Point(503, 604)
        Me.txtFhyo4Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku15C.Name = "txtFhyo4Kingaku15C"
        Me.txtFhyo4Kingaku15C.ReadOnly = True
        Me.txtFhyo4Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku15C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku15C.TabIndex = 48
        Me.txtFhyo4Kingaku15C.TabStop = False
        Me.txtFhyo4Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku15C.Value = Nothing
        '
        'txtFhyo4Kingaku15B
        '
        Me.txtFhyo4Kingaku15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku15B.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku15B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku15B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku15B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku15B.Location = New System.Drawing.Point(342, 604)
        Me.txtFhyo4Kingaku15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku15B.Name = "txtFhyo4Kingaku15B"
        Me.txtFhyo4Kingaku15B.ReadOnly = True
        Me.txtFhyo4Kingaku15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku15B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku15B.TabIndex = 47
        Me.txtFhyo4Kingaku15B.TabStop = False
        Me.txtFhyo4Kingaku15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku15B.Value = Nothing
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine38.Location = New System.Drawing.Point(179, 596)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine38.TabIndex = 74
        Me.JalnorexLine38.TabStop = False
        '
        'txtFhyo4Kingaku14D
        '
        Me.txtFhyo4Kingaku14D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku14D.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku14D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku14D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku14D.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku14D.Location = New System.Drawing.Point(664, 564)
        Me.txtFhyo4Kingaku14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku14D.Name = "txtFhyo4Kingaku14D"
        Me.txtFhyo4Kingaku14D.ReadOnly = True
        Me.txtFhyo4Kingaku14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku14D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku14D.TabIndex = 46
        Me.txtFhyo4Kingaku14D.TabStop = False
        Me.txtFhyo4Kingaku14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku14D.Value = Nothing
        '
        'txtFhyo4Kingaku14C
        '
        Me.txtFhyo4Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku14C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku14C.Location = New System.Drawing.Point(503, 564)
        Me.txtFhyo4Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku14C.Name = "txtFhyo4Kingaku14C"
        Me.txtFhyo4Kingaku14C.ReadOnly = True
        Me.txtFhyo4Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku14C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku14C.TabIndex = 45
        Me.txtFhyo4Kingaku14C.TabStop = False
        Me.txtFhyo4Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku14C.Value = Nothing
        '
        'txtFhyo4Kingaku14B
        '
        Me.txtFhyo4Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku14B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku14B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku14B.Location = New System.Drawing.Point(342, 564)
        Me.txtFhyo4Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku14B.Name = "txtFhyo4Kingaku14B"
        Me.txtFhyo4Kingaku14B.ReadOnly = True
        Me.txtFhyo4Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku14B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku14B.TabIndex = 44
        Me.txtFhyo4Kingaku14B.TabStop = False
        Me.txtFhyo4Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku14B.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine37.Location = New System.Drawing.Point(179, 556)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine37.TabIndex = 70
        Me.JalnorexLine37.TabStop = False
        '
        'txtFhyo4Kingaku13D
        '
        Me.txtFhyo4Kingaku13D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku13D.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku13D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku13D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku13D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku13D.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku13D.Location = New System.Drawing.Point(664, 522)
        Me.txtFhyo4Kingaku13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku13D.Name = "txtFhyo4Kingaku13D"
        Me.txtFhyo4Kingaku13D.ReadOnly = True
        Me.txtFhyo4Kingaku13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku13D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku13D.TabIndex = 43
        Me.txtFhyo4Kingaku13D.TabStop = False
        Me.txtFhyo4Kingaku13D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku13D.Value = Nothing
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine36.Location = New System.Drawing.Point(501, 514)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine36.TabIndex = 68
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine35.Location = New System.Drawing.Point(340, 514)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine35.TabIndex = 67
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine34.Location = New System.Drawing.Point(179, 514)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine34.TabIndex = 66
        Me.JalnorexLine34.TabStop = False
        '
        'txtFhyo4Kingaku12D
        '
        Me.txtFhyo4Kingaku12D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku12D.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku12D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku12D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku12D.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku12D.Location = New System.Drawing.Point(664, 480)
        Me.txtFhyo4Kingaku12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku12D.Name = "txtFhyo4Kingaku12D"
        Me.txtFhyo4Kingaku12D.ReadOnly = True
        Me.txtFhyo4Kingaku12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku12D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku12D.TabIndex = 42
        Me.txtFhyo4Kingaku12D.TabStop = False
        Me.txtFhyo4Kingaku12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku12D.Value = Nothing
        '
        'txtFhyo4Kingaku12C
        '
        Me.txtFhyo4Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku12C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku12C.Location = New System.Drawing.Point(503, 480)
        Me.txtFhyo4Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku12C.Name = "txtFhyo4Kingaku12C"
        Me.txtFhyo4Kingaku12C.ReadOnly = True
        Me.txtFhyo4Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku12C.TabIndex = 41
        Me.txtFhyo4Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku12C.Value = Nothing
        '
        'txtFhyo4Kingaku12B
        '
        Me.txtFhyo4Kingaku12B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku12B.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku12B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku12B.Location = New System.Drawing.Point(342, 480)
        Me.txtFhyo4Kingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku12B.Name = "txtFhyo4Kingaku12B"
        Me.txtFhyo4Kingaku12B.ReadOnly = True
        Me.txtFhyo4Kingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku12B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku12B.TabIndex = 40
        Me.txtFhyo4Kingaku12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku12B.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inside
        Me.JalnorexLine33.Location = New System.Drawing.Point(179, 474)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine33.TabIndex = 62
        Me.JalnorexLine33.TabStop = False
        '
        'txtFhyo4Kingaku11D
        '
        Me.txtFhyo4Kingaku11D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku11D.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku11D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku11D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku11D.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku11D.Location = New System.Drawing.Point(664, 440)
        Me.txtFhyo4Kingaku11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku11D.Name = "txtFhyo4Kingaku11D"
        Me.txtFhyo4Kingaku11D.ReadOnly = True
        Me.txtFhyo4Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku11D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku11D.TabIndex = 39
        Me.txtFhyo4Kingaku11D.TabStop = False
        Me.txtFhyo4Kingaku11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku11D.Value = Nothing
        '
        'txtFhyo4Kingaku11C
        '
        Me.txtFhyo4Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku11C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku11C.Location = New System.Drawing.Point(503, 440)
        Me.txtFhyo4Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku11C.Name = "txtFhyo4Kingaku11C"
        Me.txtFhyo4Kingaku11C.ReadOnly = True
        Me.txtFhyo4Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.[Add]), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Subtract), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Multiply), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.Arithmetic Or GrapeCity.Win.Input.KeyActions.Divide), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo4Kingaku11C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku11C.TabIndex = 38
        Me.txtFhyo4Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku11C.Value = Nothing
        '
        'txtFhyo4Kingaku11B
        '
        Me.txtFhyo4Kingaku11B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku11B.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrNull
        Me.txtFhyo4Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku11B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku11B.Location = New System.Drawing.Point(342, 440)
        Me.txtFhyo4Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku11B.Name = "txtFhyo4Kingaku11B"
        Me.txtFhyo4Kingaku11B.ReadOnly = True
    End Sub

End Class
