Partial Public Class frmShz10PerKazeiNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appLblNogyoKazei30x1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtNogyoKazei30D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei30D.Name = "txtNogyoKazei30D"
        Me.txtNogyoKazei30D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei30D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei30D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30D.TabIndex = 153
        Me.txtNogyoKazei30D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei30D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei30D.Value = Nothing
        '
        'txtNogyoKazei30C
        '
        Me.txtNogyoKazei30C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei30C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei30C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei30C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei30C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei30C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei30C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei30C.Location = New System.Drawing.Point(462, 1371)
        Me.txtNogyoKazei30C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei30C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei30C.Name = "txtNogyoKazei30C"
        Me.txtNogyoKazei30C.ReadOnly = True
        Me.txtNogyoKazei30C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei30C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei30C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30C.TabIndex = 152
        Me.txtNogyoKazei30C.TabStop = False
        Me.txtNogyoKazei30C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei30C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei30C.Value = Nothing
        '
        'txtNogyoKazei30B
        '
        Me.txtNogyoKazei30B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei30B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei30B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei30B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30B.Location = New System.Drawing.Point(319, 1371)
        Me.txtNogyoKazei30B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei30B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei30B.Name = "txtNogyoKazei30B"
        Me.txtNogyoKazei30B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei30B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei30B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30B.TabIndex = 151
        Me.txtNogyoKazei30B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei30B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei30B.Value = Nothing
        '
        'txtNogyoKazei30A
        '
        Me.txtNogyoKazei30A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei30A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei30A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei30A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30A.Location = New System.Drawing.Point(176, 1371)
        Me.txtNogyoKazei30A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei30A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei30A.Name = "txtNogyoKazei30A"
        Me.txtNogyoKazei30A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei30A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei30A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30A.TabIndex = 150
        Me.txtNogyoKazei30A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei30A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei30A.Value = Nothing
        '
        'lblNogyoKazei30x3
        '
        Me.lblNogyoKazei30x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei30x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei30x3.IsEllipse = True
        Me.lblNogyoKazei30x3.Location = New System.Drawing.Point(156, 1377)
        Me.lblNogyoKazei30x3.Name = "lblNogyoKazei30x3"
        Me.lblNogyoKazei30x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei30x3.TabIndex = 1167
        Me.lblNogyoKazei30x3.TabStop = False
        Me.lblNogyoKazei30x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei30x2
        '
        appLblNogyoKazei30x1.TextHAlignAsString = "Center"
        appLblNogyoKazei30x1.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei30x2.Appearance = appLblNogyoKazei30x1
        Me.lblNogyoKazei30x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei30x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei30x2.Location = New System.Drawing.Point(152, 1363)
        Me.lblNogyoKazei30x2.Name = "lblNogyoKazei30x2"
        Me.lblNogyoKazei30x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei30x2.TabIndex = 1166
        Me.lblNogyoKazei30x2.Text = "30"
        '
        'txtNogyoKazei29E
        '
        Me.txtNogyoKazei29E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei29E.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei29E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29E.Location = New System.Drawing.Point(748, 1330)
        Me.txtNogyoKazei29E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29E.Name = "txtNogyoKazei29E"
        Me.txtNogyoKazei29E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei29E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei29E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29E.TabIndex = 148
        Me.txtNogyoKazei29E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei29E.Value = Nothing
        '
        'txtNogyoKazei29D
        '
        Me.txtNogyoKazei29D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei29D.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei29D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29D.Location = New System.Drawing.Point(606, 1330)
        Me.txtNogyoKazei29D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29D.Name = "txtNogyoKazei29D"
        Me.txtNogyoKazei29D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei29D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei29D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29D.TabIndex = 147
        Me.txtNogyoKazei29D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei29D.Value = Nothing
        '
        'txtNogyoKazei29C
        '
        Me.txtNogyoKazei29C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei29C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei29C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei29C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei29C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei29C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei29C.Location = New System.Drawing.Point(462, 1330)
        Me.txtNogyoKazei29C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29C.Name = "txtNogyoKazei29C"
        Me.txtNogyoKazei29C.ReadOnly = True
        Me.txtNogyoKazei29C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei29C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei29C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29C.TabIndex = 146
        Me.txtNogyoKazei29C.TabStop = False
        Me.txtNogyoKazei29C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei29C.Value = Nothing
        '
        'txtNogyoKazei29B
        '
        Me.txtNogyoKazei29B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei29B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei29B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29B.Location = New System.Drawing.Point(319, 1330)
        Me.txtNogyoKazei29B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29B.Name = "txtNogyoKazei29B"
        Me.txtNogyoKazei29B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei29B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei29B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29B.TabIndex = 145
        Me.txtNogyoKazei29B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei29B.Value = Nothing
        '
        'txtNogyoKazei29A
        '
        Me.txtNogyoKazei29A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei29A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei29A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29A.Location = New System.Drawing.Point(176, 1330)
        Me.txtNogyoKazei29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29A.Name = "txtNogyoKazei29A"
        Me.txtNogyoKazei29A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei29A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei29A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29A.TabIndex = 144
        Me.txtNogyoKazei29A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei29A.Value = Nothing
        '
        'lblNogyoKazei29x2
        '
        Me.lblNogyoKazei29x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei29x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei29x2.IsEllipse = True
        Me.lblNogyoKazei29x2.Location = New System.Drawing.Point(156, 1336)
        Me.lblNogyoKazei29x2.Name = "lblNogyoKazei29x2"
        Me.lblNogyoKazei29x2.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei29x2.TabIndex = 1159
        Me.lblNogyoKazei29x2.TabStop = False
        Me.lblNogyoKazei29x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei29x1
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei29x1.Appearance = Appearance39
        Me.lblNogyoKazei29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei29x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei29x1.Location = New System.Drawing.Point(152, 1322)
        Me.lblNogyoKazei29x1.Name = "lblNogyoKazei29x1"
        Me.lblNogyoKazei29x1.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei29x1.TabIndex = 1158
        Me.lblNogyoKazei29x1.Text = "29"
        '
        'txtNogyoKazeiName29
        '
        Me.txtNogyoKazeiName29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiName29.HighlightText = True
        Me.txtNogyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName29.Location = New System.Drawing.Point(30, 1330)
        Me.txtNogyoKazeiName29.MaxLength = 16
        Me.txtNogyoKazeiName29.Name = "txtNogyoKazeiName29"
        Me.txtNogyoKazeiName29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazeiName29.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName29.TabIndex = 143
        Me.txtNogyoKazeiName29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazeiName29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNogyoKazei28E
        '
        Me.txtNogyoKazei28E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28E.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei28E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28E.Location = New System.Drawing.Point(748, 1289)
        Me.txtNogyoKazei28E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28E.Name = "txtNogyoKazei28E"
        Me.txtNogyoKazei28E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei28E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28E.TabIndex = 141
        Me.txtNogyoKazei28E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei28E.Value = Nothing
        '
        'txtNogyoKazei28D
        '
        Me.txtNogyoKazei28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28D.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28D.Location = New System.Drawing.Point(606, 1289)
        Me.txtNogyoKazei28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28D.Name = "txtNogyoKazei28D"
        Me.txtNogyoKazei28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei28D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28D.TabIndex = 140
        Me.txtNogyoKazei28D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei28D.Value = Nothing
        '
        'txtNogyoKazei28C
        '
        Me.txtNogyoKazei28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei28C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei28C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei28C.Location = New System.Drawing.Point(462, 1289)
        Me.txtNogyoKazei28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28C.Name = "txtNogyoKazei28C"
        Me.txtNogyoKazei28C.ReadOnly = True
        Me.txtNogyoKazei28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei28C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28C.TabIndex = 139
        Me.txtNogyoKazei28C.TabStop = False
        Me.txtNogyoKazei28C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei28C.Value = Nothing
        '
        'txtNogyoKazei28B
        '
        Me.txtNogyoKazei28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28B.Location = New System.Drawing.Point(319, 1289)
        Me.txtNogyoKazei28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28B.Name = "txtNogyoKazei28B"
        Me.txtNogyoKazei28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei28B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28B.TabIndex = 138
        Me.txtNogyoKazei28B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei28B.Value = Nothing
        '
        'txtNogyoKazei28A
        '
        Me.txtNogyoKazei28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28A.Location = New System.Drawing.Point(176, 1289)
        Me.txtNogyoKazei28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28A.Name = "txtNogyoKazei28A"
    End Sub

End Class
