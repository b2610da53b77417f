Partial Public Class frmShzVR030Fuhyo13
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''コンポーネントの初期化に必要なﾒｿｯﾄﾞです。 
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtFhyo1_3Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku13C.Location = New System.Drawing.Point(638, 663)
        Me.txtFhyo1_3Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku13C.Name = "txtFhyo1_3Kingaku13C"
        Me.txtFhyo1_3Kingaku13C.ReadOnly = True
        Me.txtFhyo1_3Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku13C.TabIndex = 36
        Me.txtFhyo1_3Kingaku13C.TabStop = False
        Me.txtFhyo1_3Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku13C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku12C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku12C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku12C.Location = New System.Drawing.Point(638, 621)
        Me.txtFhyo1_3Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku12C.Name = "txtFhyo1_3Kingaku12C"
        Me.txtFhyo1_3Kingaku12C.ReadOnly = True
        Me.txtFhyo1_3Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku12C.TabIndex = 35
        Me.txtFhyo1_3Kingaku12C.TabStop = False
        Me.txtFhyo1_3Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku12C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku9C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku9C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku9C.Location = New System.Drawing.Point(638, 497)
        Me.txtFhyo1_3Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku9C.Name = "txtFhyo1_3Kingaku9C"
        Me.txtFhyo1_3Kingaku9C.ReadOnly = True
        Me.txtFhyo1_3Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku9C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku9C.TabIndex = 32
        Me.txtFhyo1_3Kingaku9C.TabStop = False
        Me.txtFhyo1_3Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku9C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku8C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku8C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku8C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku8C.Location = New System.Drawing.Point(638, 456)
        Me.txtFhyo1_3Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku8C.Name = "txtFhyo1_3Kingaku8C"
        Me.txtFhyo1_3Kingaku8C.ReadOnly = True
        Me.txtFhyo1_3Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku8C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku8C.TabIndex = 31
        Me.txtFhyo1_3Kingaku8C.TabStop = False
        Me.txtFhyo1_3Kingaku8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku8C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku5_2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku5_2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku5_2C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku5_2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku5_2C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5_2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5_2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5_2C.Location = New System.Drawing.Point(638, 334)
        Me.txtFhyo1_3Kingaku5_2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5_2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5_2C.Name = "txtFhyo1_3Kingaku5_2C"
        Me.txtFhyo1_3Kingaku5_2C.ReadOnly = True
        Me.txtFhyo1_3Kingaku5_2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku5_2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5_2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_2C.TabIndex = 24
        Me.txtFhyo1_3Kingaku5_2C.TabStop = False
        Me.txtFhyo1_3Kingaku5_2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku5_2C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku5_1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku5_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku5_1C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku5_1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku5_1C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5_1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5_1C.Location = New System.Drawing.Point(638, 294)
        Me.txtFhyo1_3Kingaku5_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5_1C.Name = "txtFhyo1_3Kingaku5_1C"
        Me.txtFhyo1_3Kingaku5_1C.ReadOnly = True
        Me.txtFhyo1_3Kingaku5_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku5_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_1C.TabIndex = 22
        Me.txtFhyo1_3Kingaku5_1C.TabStop = False
        Me.txtFhyo1_3Kingaku5_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku5_1C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku5_1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku5_1B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        CType(Me.txtFhyo1_3Kingaku5_1B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku5_1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5_1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku5_1B.Location = New System.Drawing.Point(423, 294)
        Me.txtFhyo1_3Kingaku5_1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5_1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5_1B.Name = "txtFhyo1_3Kingaku5_1B"
        Me.txtFhyo1_3Kingaku5_1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku5_1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5_1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_1B.TabIndex = 21
        Me.txtFhyo1_3Kingaku5_1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku5_1B, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku5_1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku5_1A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        CType(Me.txtFhyo1_3Kingaku5_1A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku5_1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5_1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_3Kingaku5_1A.Location = New System.Drawing.Point(208, 294)
        Me.txtFhyo1_3Kingaku5_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5_1A.Name = "txtFhyo1_3Kingaku5_1A"
        Me.txtFhyo1_3Kingaku5_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku5_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5_1A.TabIndex = 20
        Me.txtFhyo1_3Kingaku5_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku5_1A, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku5C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku5C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku5C.Location = New System.Drawing.Point(638, 253)
        Me.txtFhyo1_3Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku5C.Name = "txtFhyo1_3Kingaku5C"
        Me.txtFhyo1_3Kingaku5C.ReadOnly = True
        Me.txtFhyo1_3Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku5C.TabIndex = 19
        Me.txtFhyo1_3Kingaku5C.TabStop = False
        Me.txtFhyo1_3Kingaku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku5C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku4C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku4C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku4C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku4C.Location = New System.Drawing.Point(638, 212)
        Me.txtFhyo1_3Kingaku4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku4C.Name = "txtFhyo1_3Kingaku4C"
        Me.txtFhyo1_3Kingaku4C.ReadOnly = True
        Me.txtFhyo1_3Kingaku4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku4C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku4C.TabIndex = 16
        Me.txtFhyo1_3Kingaku4C.TabStop = False
        Me.txtFhyo1_3Kingaku4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku4C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku4B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        CType(Me.txtFhyo1_3Kingaku4B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku4B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku4B.Location = New System.Drawing.Point(423, 212)
        Me.txtFhyo1_3Kingaku4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku4B.Name = "txtFhyo1_3Kingaku4B"
        Me.txtFhyo1_3Kingaku4B.ReadOnly = True
        Me.txtFhyo1_3Kingaku4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku4B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku4B.TabIndex = 15
        Me.txtFhyo1_3Kingaku4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku4B, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku4A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        CType(Me.txtFhyo1_3Kingaku4A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku4A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku4A.Location = New System.Drawing.Point(208, 212)
        Me.txtFhyo1_3Kingaku4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku4A.Name = "txtFhyo1_3Kingaku4A"
        Me.txtFhyo1_3Kingaku4A.ReadOnly = True
        Me.txtFhyo1_3Kingaku4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku4A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku4A.TabIndex = 14
        Me.txtFhyo1_3Kingaku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku4A, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_3Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku3C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo1_3Kingaku3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo1_3Kingaku3C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku3C.Location = New System.Drawing.Point(638, 169)
        Me.txtFhyo1_3Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku3C.Name = "txtFhyo1_3Kingaku3C"
        Me.txtFhyo1_3Kingaku3C.ReadOnly = True
        Me.txtFhyo1_3Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku3C.TabIndex = 13
        Me.txtFhyo1_3Kingaku3C.TabStop = False
        Me.txtFhyo1_3Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtFhyo1_3Kingaku3C, GrapeCity.Win.Input.Number).Value = Nothing
        Me.txtFhyo1_3Kingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_3Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo1_3Kingaku3B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        CType(Me.txtFhyo1_3Kingaku3B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_3Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku3B.Location = New System.Drawing.Point(423, 170)
        Me.txtFhyo1_3Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku3B.Name = "txtFhyo1_3Kingaku3B"
        Me.txtFhyo1_3Kingaku3B.ReadOnly = True
        Me.txtFhyo1_3Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Copy), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Cut), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Paste), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.ToggleSign Or GrapeCity.Win.Input.KeyActions.[Select]) _
            Or GrapeCity.Win.Input.KeyActions.Delete), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo1_3Kingaku3B.Size = New System.Drawing.Size(156, 25)
    End Sub

End Class
