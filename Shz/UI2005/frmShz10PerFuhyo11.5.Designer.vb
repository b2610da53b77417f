Imports Jalnorex.Ixvorio.Framework.UI


Partial Public Class frmShz10PerFuhyo11
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblFhyo1_1Kingaku6x2
        '
        Me.lblFhyo1_1Kingaku6x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku6x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku6x2.Location = New System.Drawing.Point(48, 387)
        Me.lblFhyo1_1Kingaku6x2.Name = "lblFhyo1_1Kingaku6x2"
        Me.lblFhyo1_1Kingaku6x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku6x2.TabIndex = 881
        Me.lblFhyo1_1Kingaku6x2.Text = "係る税額"
        '
        'lblFhyo1_1Kingaku6x1
        '
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku6x1.Appearance = Appearance115
        Me.lblFhyo1_1Kingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku6x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku6x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku6x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku6x1.Location = New System.Drawing.Point(48, 367)
        Me.lblFhyo1_1Kingaku6x1.Name = "lblFhyo1_1Kingaku6x1"
        Me.lblFhyo1_1Kingaku6x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku6x1.TabIndex = 880
        Me.lblFhyo1_1Kingaku6x1.Text = "貸倒れに"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.下
        Me.JalnorexLine50.Location = New System.Drawing.Point(47, 407)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine50.TabIndex = 879
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.下
        Me.JalnorexLine51.Location = New System.Drawing.Point(47, 366)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine51.TabIndex = 878
        Me.JalnorexLine51.TabStop = False
        '
        'txtFhyo1_1Kingaku1E
        '
        Me.txtFhyo1_1Kingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1E.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1E.Location = New System.Drawing.Point(503, 16)
        Me.txtFhyo1_1Kingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1E.Name = "txtFhyo1_1Kingaku1E"
        Me.txtFhyo1_1Kingaku1E.ReadOnly = True
        Me.txtFhyo1_1Kingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku1E.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_1Kingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1E.TabIndex = 2
        Me.txtFhyo1_1Kingaku1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku1E.Value = Nothing
        '
        'lblZeiritsuEYen
        '
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblZeiritsuEYen.Appearance = Appearance116
        Me.lblZeiritsuEYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuEYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuEYen.Location = New System.Drawing.Point(641, 2)
        Me.lblZeiritsuEYen.Name = "lblZeiritsuEYen"
        Me.lblZeiritsuEYen.Size = New System.Drawing.Size(16, 15)
        Me.lblZeiritsuEYen.TabIndex = 868
        Me.lblZeiritsuEYen.Text = "円"
        '
        'txtFhyo1_1Kingaku1D
        '
        Me.txtFhyo1_1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1D.Location = New System.Drawing.Point(342, 16)
        Me.txtFhyo1_1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1D.Name = "txtFhyo1_1Kingaku1D"
        Me.txtFhyo1_1Kingaku1D.ReadOnly = True
        Me.txtFhyo1_1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku1D.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1D.TabIndex = 1
        Me.txtFhyo1_1Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku1D.Value = Nothing
        '
        'lblZeiritsuXYen
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblZeiritsuXYen.Appearance = Appearance117
        Me.lblZeiritsuXYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuXYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuXYen.Location = New System.Drawing.Point(319, 2)
        Me.lblZeiritsuXYen.Name = "lblZeiritsuXYen"
        Me.lblZeiritsuXYen.Size = New System.Drawing.Size(16, 15)
        Me.lblZeiritsuXYen.TabIndex = 866
        Me.lblZeiritsuXYen.Text = "円"
        '
        'txtFhyo1_1Kingaku16F
        '
        Me.txtFhyo1_1Kingaku16F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku16F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku16F.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku16F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku16F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku16F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku16F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku16F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku16F.Location = New System.Drawing.Point(664, 787)
        Me.txtFhyo1_1Kingaku16F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku16F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku16F.Name = "txtFhyo1_1Kingaku16F"
        Me.txtFhyo1_1Kingaku16F.ReadOnly = True
        Me.txtFhyo1_1Kingaku16F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku16F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku16F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku16F.TabIndex = 66
        Me.txtFhyo1_1Kingaku16F.TabStop = False
        Me.txtFhyo1_1Kingaku16F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku16F.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine41.Location = New System.Drawing.Point(501, 778)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(162, 40)
        Me.JalnorexLine41.TabIndex = 192
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine40.Location = New System.Drawing.Point(340, 778)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(162, 40)
        Me.JalnorexLine40.TabIndex = 191
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine39.Location = New System.Drawing.Point(179, 778)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(162, 40)
        Me.JalnorexLine39.TabIndex = 190
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo1_1Kingaku15F
        '
        Me.txtFhyo1_1Kingaku15F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku15F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku15F.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku15F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku15F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku15F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku15F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku15F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku15F.Location = New System.Drawing.Point(664, 745)
        Me.txtFhyo1_1Kingaku15F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku15F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku15F.Name = "txtFhyo1_1Kingaku15F"
        Me.txtFhyo1_1Kingaku15F.ReadOnly = True
        Me.txtFhyo1_1Kingaku15F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku15F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku15F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku15F.TabIndex = 65
        Me.txtFhyo1_1Kingaku15F.TabStop = False
        Me.txtFhyo1_1Kingaku15F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku15F.Value = Nothing
        '
        'txtFhyo1_1Kingaku15E
        '
        Me.txtFhyo1_1Kingaku15E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku15E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku15E.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku15E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku15E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku15E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku15E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku15E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku15E.Location = New System.Drawing.Point(503, 745)
        Me.txtFhyo1_1Kingaku15E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku15E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku15E.Name = "txtFhyo1_1Kingaku15E"
        Me.txtFhyo1_1Kingaku15E.ReadOnly = True
        Me.txtFhyo1_1Kingaku15E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku15E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku15E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku15E.TabIndex = 64
        Me.txtFhyo1_1Kingaku15E.TabStop = False
        Me.txtFhyo1_1Kingaku15E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku15E.Value = Nothing
        '
        'txtFhyo1_1Kingaku14F
        '
        Me.txtFhyo1_1Kingaku14F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku14F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku14F.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku14F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku14F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku14F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku14F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku14F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku14F.Location = New System.Drawing.Point(664, 704)
        Me.txtFhyo1_1Kingaku14F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku14F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku14F.Name = "txtFhyo1_1Kingaku14F"
        Me.txtFhyo1_1Kingaku14F.ReadOnly = True
        Me.txtFhyo1_1Kingaku14F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku14F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku14F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku14F.TabIndex = 62
        Me.txtFhyo1_1Kingaku14F.TabStop = False
        Me.txtFhyo1_1Kingaku14F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku14F.Value = Nothing
        '
        'txtFhyo1_1Kingaku14E
        '
        Me.txtFhyo1_1Kingaku14E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku14E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku14E.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku14E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku14E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku14E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku14E.Location = New System.Drawing.Point(503, 704)
        Me.txtFhyo1_1Kingaku14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku14E.Name = "txtFhyo1_1Kingaku14E"
        Me.txtFhyo1_1Kingaku14E.ReadOnly = True
        Me.txtFhyo1_1Kingaku14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku14E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku14E.TabIndex = 61
        Me.txtFhyo1_1Kingaku14E.TabStop = False
        Me.txtFhyo1_1Kingaku14E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku14E.Value = Nothing
        '
        'txtFhyo1_1Kingaku13F
        '
        Me.txtFhyo1_1Kingaku13F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku13F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku13F.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku13F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku13F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku13F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku13F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku13F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku13F.Location = New System.Drawing.Point(664, 662)
        Me.txtFhyo1_1Kingaku13F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku13F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku13F.Name = "txtFhyo1_1Kingaku13F"
        Me.txtFhyo1_1Kingaku13F.ReadOnly = True
        Me.txtFhyo1_1Kingaku13F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku13F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku13F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku13F.TabIndex = 59
        Me.txtFhyo1_1Kingaku13F.TabStop = False
        Me.txtFhyo1_1Kingaku13F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku13F.Value = Nothing
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine35.Location = New System.Drawing.Point(341, 654)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(161, 42)
        Me.JalnorexLine35.TabIndex = 179
        Me.JalnorexLine35.TabStop = False
        '
        'txtFhyo1_1Kingaku12F
        '
        Me.txtFhyo1_1Kingaku12F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku12F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku12F.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku12F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku12F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku12F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku12F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku12F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku12F.Location = New System.Drawing.Point(664, 621)
        Me.txtFhyo1_1Kingaku12F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku12F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku12F.Name = "txtFhyo1_1Kingaku12F"
        Me.txtFhyo1_1Kingaku12F.ReadOnly = True
        Me.txtFhyo1_1Kingaku12F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku12F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku12F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku12F.TabIndex = 56
        Me.txtFhyo1_1Kingaku12F.TabStop = False
        Me.txtFhyo1_1Kingaku12F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku12F.Value = Nothing
        '
        'txtFhyo1_1Kingaku12E
        '
        Me.txtFhyo1_1Kingaku12E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku12E.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku12E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku12E.Location = New System.Drawing.Point(503, 621)
        Me.txtFhyo1_1Kingaku12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku12E.Name = "txtFhyo1_1Kingaku12E"
        Me.txtFhyo1_1Kingaku12E.ReadOnly = True
        Me.txtFhyo1_1Kingaku12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku12E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku12E.TabIndex = 55
        Me.txtFhyo1_1Kingaku12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku12E.Value = Nothing
        '
        'txtFhyo1_1Kingaku11F
        '
        Me.txtFhyo1_1Kingaku11F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku11F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku11F.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
        Me.txtFhyo1_1Kingaku11F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku11F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku11F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku11F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku11F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku11F.Location = New System.Drawing.Point(664, 580)
        Me.txtFhyo1_1Kingaku11F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku11F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku11F.Name = "txtFhyo1_1Kingaku11F"
        Me.txtFhyo1_1Kingaku11F.ReadOnly = True
        Me.txtFhyo1_1Kingaku11F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtFhyo1_1Kingaku11F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku11F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NA, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku11F.TabIndex = 53
        Me.txtFhyo1_1Kingaku11F.TabStop = False
        Me.txtFhyo1_1Kingaku11F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku11F.Value = Nothing
        '
        'txtFhyo1_1Kingaku11E
        '
        Me.txtFhyo1_1Kingaku11E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku11E.ClearAction = GrapeCity.Win.Input.ClearAction.SetInvalidToDBNull
    End Sub

End Class
