Partial Public Class frmShz10PerFuhyo11
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.JalnorexLine20.TabStop = False
        Me.txtFhyo1_1Kingaku1_2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1_2E.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku1_2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_2E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1_2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_2E.Location = New System.Drawing.Point(503, 90)
        Me.txtFhyo1_1Kingaku1_2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1_2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1_2E.Name = "txtFhyo1_1Kingaku1_2E"
        Me.txtFhyo1_1Kingaku1_2E.ReadOnly = True
        Me.txtFhyo1_1Kingaku1_2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku1_2E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku1_2E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_2E.TabIndex = 9
        Me.txtFhyo1_1Kingaku1_2E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku1_2E.Value = Nothing
        '
        'txtFhyo1_1Kingaku1_1E
        '
        Me.txtFhyo1_1Kingaku1_1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1_1E.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku1_1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1_1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1E.Location = New System.Drawing.Point(503, 48)
        Me.txtFhyo1_1Kingaku1_1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1_1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1_1E.Name = "txtFhyo1_1Kingaku1_1E"
        Me.txtFhyo1_1Kingaku1_1E.ReadOnly = True
        Me.txtFhyo1_1Kingaku1_1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku1_1E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku1_1E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1E.TabIndex = 6
        Me.txtFhyo1_1Kingaku1_1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku1_1E.Value = Nothing
        '
        'txtFhyo1_1Kingaku1_1D
        '
        Me.txtFhyo1_1Kingaku1_1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1_1D.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku1_1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1_1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1D.Location = New System.Drawing.Point(342, 48)
        Me.txtFhyo1_1Kingaku1_1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1_1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1_1D.Name = "txtFhyo1_1Kingaku1_1D"
        Me.txtFhyo1_1Kingaku1_1D.ReadOnly = True
        Me.txtFhyo1_1Kingaku1_1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku1_1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku1_1D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1D.TabIndex = 5
        Me.txtFhyo1_1Kingaku1_1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku1_1D.Value = Nothing
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.Location = New System.Drawing.Point(341, 613)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(161, 41)
        Me.JalnorexLine36.TabIndex = 942
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(341, 572)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(160, 41)
        Me.JalnorexLine34.TabIndex = 941
        Me.JalnorexLine34.TabStop = False
        '
        'txtFhyo1_1Kingaku13E
        '
        Me.txtFhyo1_1Kingaku13E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku13E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku13E.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku13E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku13E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku13E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku13E.Location = New System.Drawing.Point(503, 662)
        Me.txtFhyo1_1Kingaku13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku13E.Name = "txtFhyo1_1Kingaku13E"
        Me.txtFhyo1_1Kingaku13E.ReadOnly = True
        Me.txtFhyo1_1Kingaku13E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku13E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku13E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku13E.TabIndex = 58
        Me.txtFhyo1_1Kingaku13E.TabStop = False
        Me.txtFhyo1_1Kingaku13E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku13E.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(341, 737)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(161, 41)
        Me.JalnorexLine33.TabIndex = 939
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(341, 696)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(160, 41)
        Me.JalnorexLine32.TabIndex = 938
        Me.JalnorexLine32.TabStop = False
        '
        'txtFhyo1_1Kingaku15X
        '
        Me.txtFhyo1_1Kingaku15X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku15X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku15X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku15X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku15X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku15X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku15X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku15X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku15X.Location = New System.Drawing.Point(181, 745)
        Me.txtFhyo1_1Kingaku15X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku15X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku15X.Name = "txtFhyo1_1Kingaku15X"
        Me.txtFhyo1_1Kingaku15X.ReadOnly = True
        Me.txtFhyo1_1Kingaku15X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku15X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku15X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku15X.TabIndex = 63
        Me.txtFhyo1_1Kingaku15X.TabStop = False
        Me.txtFhyo1_1Kingaku15X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku15X.Value = Nothing
        '
        'txtFhyo1_1Kingaku14X
        '
        Me.txtFhyo1_1Kingaku14X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku14X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku14X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku14X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku14X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku14X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku14X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku14X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku14X.Location = New System.Drawing.Point(181, 704)
        Me.txtFhyo1_1Kingaku14X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku14X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku14X.Name = "txtFhyo1_1Kingaku14X"
        Me.txtFhyo1_1Kingaku14X.ReadOnly = True
        Me.txtFhyo1_1Kingaku14X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku14X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku14X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku14X.TabIndex = 60
        Me.txtFhyo1_1Kingaku14X.TabStop = False
        Me.txtFhyo1_1Kingaku14X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku14X.Value = Nothing
        '
        'txtFhyo1_1Kingaku13X
        '
        Me.txtFhyo1_1Kingaku13X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku13X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku13X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku13X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku13X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku13X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku13X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku13X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku13X.Location = New System.Drawing.Point(181, 662)
        Me.txtFhyo1_1Kingaku13X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku13X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku13X.Name = "txtFhyo1_1Kingaku13X"
        Me.txtFhyo1_1Kingaku13X.ReadOnly = True
        Me.txtFhyo1_1Kingaku13X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku13X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku13X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku13X.TabIndex = 57
        Me.txtFhyo1_1Kingaku13X.TabStop = False
        Me.txtFhyo1_1Kingaku13X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku13X.Value = Nothing
        '
        'txtFhyo1_1Kingaku12X
        '
        Me.txtFhyo1_1Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku12X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku12X.Location = New System.Drawing.Point(181, 621)
        Me.txtFhyo1_1Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku12X.Name = "txtFhyo1_1Kingaku12X"
        Me.txtFhyo1_1Kingaku12X.ReadOnly = True
        Me.txtFhyo1_1Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku12X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku12X.TabIndex = 54
        Me.txtFhyo1_1Kingaku12X.TabStop = False
        Me.txtFhyo1_1Kingaku12X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku12X.Value = Nothing
        '
        'txtFhyo1_1Kingaku11X
        '
        Me.txtFhyo1_1Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku11X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku11X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku11X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku11X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku11X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku11X.Location = New System.Drawing.Point(181, 580)
        Me.txtFhyo1_1Kingaku11X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku11X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku11X.Name = "txtFhyo1_1Kingaku11X"
        Me.txtFhyo1_1Kingaku11X.ReadOnly = True
        Me.txtFhyo1_1Kingaku11X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku11X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku11X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku11X.TabIndex = 51
        Me.txtFhyo1_1Kingaku11X.TabStop = False
        Me.txtFhyo1_1Kingaku11X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku11X.Value = Nothing
        '
        'txtFhyo1_1Kingaku6X
        '
        Me.txtFhyo1_1Kingaku6X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku6X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku6X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku6X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku6X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku6X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku6X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku6X.Location = New System.Drawing.Point(181, 374)
        Me.txtFhyo1_1Kingaku6X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku6X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku6X.Name = "txtFhyo1_1Kingaku6X"
        Me.txtFhyo1_1Kingaku6X.ReadOnly = True
        Me.txtFhyo1_1Kingaku6X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku6X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku6X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6X.TabIndex = 34
        Me.txtFhyo1_1Kingaku6X.TabStop = False
        Me.txtFhyo1_1Kingaku6X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku6X.Value = Nothing
        '
        'txtFhyo1_1Kingaku5_1X
        '
        Me.txtFhyo1_1Kingaku5_1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5_1X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku5_1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5_1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_1X.Location = New System.Drawing.Point(181, 293)
        Me.txtFhyo1_1Kingaku5_1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5_1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5_1X.Name = "txtFhyo1_1Kingaku5_1X"
        Me.txtFhyo1_1Kingaku5_1X.ReadOnly = True
        Me.txtFhyo1_1Kingaku5_1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku5_1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5_1X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1X.TabIndex = 27
        Me.txtFhyo1_1Kingaku5_1X.TabStop = False
        Me.txtFhyo1_1Kingaku5_1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku5_1X.Value = Nothing
        '
        'txtFhyo1_1Kingaku5X
        '
        Me.txtFhyo1_1Kingaku5X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku5X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5X.Location = New System.Drawing.Point(181, 252)
        Me.txtFhyo1_1Kingaku5X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5X.Name = "txtFhyo1_1Kingaku5X"
        Me.txtFhyo1_1Kingaku5X.ReadOnly = True
        Me.txtFhyo1_1Kingaku5X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku5X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5X.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Inside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5X.TabIndex = 23
        Me.txtFhyo1_1Kingaku5X.TabStop = False
        Me.txtFhyo1_1Kingaku5X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo1_1Kingaku5X.Value = Nothing
        '
        'txtFhyo1_1Kingaku4X
        '
        Me.txtFhyo1_1Kingaku4X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku4X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku4X.ClearAction = GrapeCity.Win.Input.ClearAction.CellValueToZero
        Me.txtFhyo1_1Kingaku4X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku4X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku4X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4X.Location = New System.Drawing.Point(181, 211)
        Me.txtFhyo1_1Kingaku4X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku4X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku4X.Name = "txtFhyo1_1Kingaku4X"
        Me.txtFhyo1_1Kingaku4X.ReadOnly = True
    End Sub

End Class
