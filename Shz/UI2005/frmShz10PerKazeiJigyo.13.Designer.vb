Partial Public Class frmShz10PerKazeiJigyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazei9D
        '
        Me.txtJigyoKazei9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9D.TabIndex = 26
        Me.txtJigyoKazei9D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei9D.Value = Nothing
        '
        'txtJigyoKazei9C
        '
        Me.txtJigyoKazei9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei9C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei9C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei9C.Location = New System.Drawing.Point(462, 430)
        Me.txtJigyoKazei9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei9C.Name = "txtJigyoKazei9C"
        Me.txtJigyoKazei9C.ReadOnly = True
        Me.txtJigyoKazei9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei9C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9C.TabIndex = 25
        Me.txtJigyoKazei9C.TabStop = False
        Me.txtJigyoKazei9C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei9C.Value = Nothing
        '
        'txtJigyoKazei9B
        '
        Me.txtJigyoKazei9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei9B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei9B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9B.Location = New System.Drawing.Point(319, 430)
        Me.txtJigyoKazei9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei9B.Name = "txtJigyoKazei9B"
        Me.txtJigyoKazei9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei9B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9B.TabIndex = 24
        Me.txtJigyoKazei9B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei9B.Value = Nothing
        '
        'txtJigyoKazei9A
        '
        Me.txtJigyoKazei9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei9A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei9A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9A.Location = New System.Drawing.Point(176, 430)
        Me.txtJigyoKazei9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei9A.Name = "txtJigyoKazei9A"
        Me.txtJigyoKazei9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei9A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9A.TabIndex = 23
        Me.txtJigyoKazei9A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei9A.Value = Nothing
        '
        'lblJigyoKazei9x2
        '
        Appearance156.TextHAlignAsString = "Center"
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei9x2.Appearance = Appearance156
        Me.lblJigyoKazei9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei9x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei9x2.Location = New System.Drawing.Point(152, 422)
        Me.lblJigyoKazei9x2.Name = "lblJigyoKazei9x2"
        Me.lblJigyoKazei9x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei9x2.TabIndex = 999
        Me.lblJigyoKazei9x2.Text = "⑨"
        '
        'lblJigyoKazei9x1
        '
        Appearance159.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance159.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei9x1.Appearance = Appearance159
        Me.lblJigyoKazei9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei9x1.JustifyFull = True
        Me.lblJigyoKazei9x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei9x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei9x1.Location = New System.Drawing.Point(28, 422)
        Me.lblJigyoKazei9x1.Name = "lblJigyoKazei9x1"
        Me.lblJigyoKazei9x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei9x1.TabIndex = 998
        Me.lblJigyoKazei9x1.Text = "荷造運賃"
        '
        'txtJigyoKazei8E
        '
        Me.txtJigyoKazei8E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei8E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8E.Location = New System.Drawing.Point(748, 389)
        Me.txtJigyoKazei8E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8E.Name = "txtJigyoKazei8E"
        Me.txtJigyoKazei8E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei8E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8E.TabIndex = 21
        Me.txtJigyoKazei8E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei8E.Value = Nothing
        '
        'txtJigyoKazei8D
        '
        Me.txtJigyoKazei8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8D.Location = New System.Drawing.Point(606, 389)
        Me.txtJigyoKazei8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8D.Name = "txtJigyoKazei8D"
        Me.txtJigyoKazei8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8D.TabIndex = 20
        Me.txtJigyoKazei8D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei8D.Value = Nothing
        '
        'txtJigyoKazei8C
        '
        Me.txtJigyoKazei8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei8C.Location = New System.Drawing.Point(462, 389)
        Me.txtJigyoKazei8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8C.Name = "txtJigyoKazei8C"
        Me.txtJigyoKazei8C.ReadOnly = True
        Me.txtJigyoKazei8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8C.TabIndex = 19
        Me.txtJigyoKazei8C.TabStop = False
        Me.txtJigyoKazei8C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei8C.Value = Nothing
        '
        'txtJigyoKazei8B
        '
        Me.txtJigyoKazei8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8B.Location = New System.Drawing.Point(319, 389)
        Me.txtJigyoKazei8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8B.Name = "txtJigyoKazei8B"
        Me.txtJigyoKazei8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8B.TabIndex = 18
        Me.txtJigyoKazei8B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei8B.Value = Nothing
        '
        'txtJigyoKazei8A
        '
        Me.txtJigyoKazei8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8A.Location = New System.Drawing.Point(176, 389)
        Me.txtJigyoKazei8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8A.Name = "txtJigyoKazei8A"
        Me.txtJigyoKazei8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8A.TabIndex = 17
        Me.txtJigyoKazei8A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei8A.Value = Nothing
        '
        'lblJigyoKazei8x2
        '
        Appearance160.TextHAlignAsString = "Center"
        Appearance160.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei8x2.Appearance = Appearance160
        Me.lblJigyoKazei8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei8x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei8x2.Location = New System.Drawing.Point(152, 381)
        Me.lblJigyoKazei8x2.Name = "lblJigyoKazei8x2"
        Me.lblJigyoKazei8x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei8x2.TabIndex = 992
        Me.lblJigyoKazei8x2.Text = "⑧"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(27, 913)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine53.TabIndex = 991
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(27, 872)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine52.TabIndex = 990
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(27, 831)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine51.TabIndex = 989
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(27, 790)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine50.TabIndex = 988
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(27, 749)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine49.TabIndex = 987
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(27, 708)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine48.TabIndex = 986
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(27, 667)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine47.TabIndex = 985
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(27, 626)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine46.TabIndex = 984
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(27, 585)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine45.TabIndex = 983
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(27, 544)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine44.TabIndex = 982
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(27, 503)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine43.TabIndex = 981
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(27, 462)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine42.TabIndex = 980
        Me.JalnorexLine42.TabStop = False
        '
        'lblJigyoKazei8x1
        '
        Appearance161.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei8x1.Appearance = Appearance161
        Me.lblJigyoKazei8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei8x1.JustifyFull = True
        Me.lblJigyoKazei8x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei8x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei8x1.Location = New System.Drawing.Point(28, 381)
        Me.lblJigyoKazei8x1.Name = "lblJigyoKazei8x1"
        Me.lblJigyoKazei8x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei8x1.TabIndex = 979
        Me.lblJigyoKazei8x1.Text = "租税公課"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(27, 421)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine41.TabIndex = 978
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(27, 380)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1027)
        Me.JalnorexLine40.TabIndex = 977
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine39.Location = New System.Drawing.Point(746, 339)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine39.TabIndex = 976
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine38.Location = New System.Drawing.Point(606, 339)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(139, 40)
        Me.JalnorexLine38.TabIndex = 975
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine37.Location = New System.Drawing.Point(460, 339)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine37.TabIndex = 974
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine36.Location = New System.Drawing.Point(317, 339)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine36.TabIndex = 973
        Me.JalnorexLine36.TabStop = False
        '
        'txtJigyoKazei7A
        '
        Me.txtJigyoKazei7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei7A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentValue
        Me.txtJigyoKazei7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei7A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei7A.Location = New System.Drawing.Point(176, 347)
        Me.txtJigyoKazei7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei7A.Name = "txtJigyoKazei7A"
        Me.txtJigyoKazei7A.ReadOnly = True
        Me.txtJigyoKazei7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.EditDictionary, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei7A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei7A.TabIndex = 16
        Me.txtJigyoKazei7A.TabStop = False
        Me.txtJigyoKazei7A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei7A.Value = Nothing
        '
        'lblJigyoKazei7x2
        '
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei7x2.Appearance = Appearance162
        Me.lblJigyoKazei7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei7x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei7x2.Location = New System.Drawing.Point(152, 339)
        Me.lblJigyoKazei7x2.Name = "lblJigyoKazei7x2"
        Me.lblJigyoKazei7x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei7x2.TabIndex = 971
        Me.lblJigyoKazei7x2.Text = "⑦"
        '
        'lblJigyoKazei7x1
        '
        Appearance163.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei7x1.Appearance = Appearance163
        Me.lblJigyoKazei7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei7x1.JustifyFull = True
        Me.lblJigyoKazei7x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei7x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei7x1.Location = New System.Drawing.Point(2, 339)
        Me.lblJigyoKazei7x1.Name = "lblJigyoKazei7x1"
        Me.lblJigyoKazei7x1.Size = New System.Drawing.Size(149, 40)
        Me.lblJigyoKazei7x1.TabIndex = 970
        Me.lblJigyoKazei7x1.Text = "差引金額"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 379)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine35.TabIndex = 969
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine34.Location = New System.Drawing.Point(746, 297)
        Me.JalnorexLine34.Name = "JalnorexLine34"
    End Sub

End Class
