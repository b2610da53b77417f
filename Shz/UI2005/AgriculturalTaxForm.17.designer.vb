Partial Public Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNogyoKazei9C
        '
        Me.txtNogyoKazei9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9C.Name = "txtNogyoKazei9C"
        Me.txtNogyoKazei9C.ReadOnly = True
        Me.txtNogyoKazei9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei9C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9C.TabIndex = 44
        Me.txtNogyoKazei9C.TabStop = false
        Me.txtNogyoKazei9C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei9C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei9C.Value = Nothing
        '
        'txtNogyoKazei9B
        '
        Me.txtNogyoKazei9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei9B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9B.Location = New System.Drawing.Point(319, 510)
        Me.txtNogyoKazei9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9B.Name = "txtNogyoKazei9B"
        Me.txtNogyoKazei9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei9B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9B.TabIndex = 43
        Me.txtNogyoKazei9B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei9B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei9B.Value = Nothing
        '
        'txtNogyoKazei9A
        '
        Me.txtNogyoKazei9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei9A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9A.Location = New System.Drawing.Point(176, 510)
        Me.txtNogyoKazei9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9A.Name = "txtNogyoKazei9A"
        Me.txtNogyoKazei9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei9A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9A.TabIndex = 42
        Me.txtNogyoKazei9A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei9A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei9A.Value = Nothing
        '
        'lblNogyoKazei9x2
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei9x2.Appearance = Appearance32
        Me.lblNogyoKazei9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNogyoKazei9x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei9x2.Location = New System.Drawing.Point(152, 502)
        Me.lblNogyoKazei9x2.Name = "lblNogyoKazei9x2"
        Me.lblNogyoKazei9x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei9x2.TabIndex = 999
        Me.lblNogyoKazei9x2.Text = "⑨"
        '
        'lblNogyoKazei9x1
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei9x1.Appearance = Appearance31
        Me.lblNogyoKazei9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei9x1.JustifyFull = true
        Me.lblNogyoKazei9x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei9x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei9x1.Location = New System.Drawing.Point(28, 502)
        Me.lblNogyoKazei9x1.Name = "lblNogyoKazei9x1"
        Me.lblNogyoKazei9x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei9x1.TabIndex = 998
        Me.lblNogyoKazei9x1.Text = "種苗費"
        '
        'txtNogyoKazei8E
        '
        Me.txtNogyoKazei8E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei8E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei8E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8E.Location = New System.Drawing.Point(748, 469)
        Me.txtNogyoKazei8E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8E.Name = "txtNogyoKazei8E"
        Me.txtNogyoKazei8E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei8E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei8E.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8E.TabIndex = 40
        Me.txtNogyoKazei8E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei8E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei8E.Value = Nothing
        '
        'txtNogyoKazei8D
        '
        Me.txtNogyoKazei8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei8D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8D.Location = New System.Drawing.Point(606, 469)
        Me.txtNogyoKazei8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8D.Name = "txtNogyoKazei8D"
        Me.txtNogyoKazei8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei8D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8D.TabIndex = 39
        Me.txtNogyoKazei8D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei8D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei8D.Value = Nothing
        '
        'txtNogyoKazei8C
        '
        Me.txtNogyoKazei8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNogyoKazei8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNogyoKazei8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei8C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei8C.Location = New System.Drawing.Point(462, 469)
        Me.txtNogyoKazei8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8C.Name = "txtNogyoKazei8C"
        Me.txtNogyoKazei8C.ReadOnly = True
        Me.txtNogyoKazei8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei8C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8C.TabIndex = 38
        Me.txtNogyoKazei8C.TabStop = false
        Me.txtNogyoKazei8C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei8C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei8C.Value = Nothing
        '
        'txtNogyoKazei8B
        '
        Me.txtNogyoKazei8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei8B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8B.Location = New System.Drawing.Point(319, 469)
        Me.txtNogyoKazei8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8B.Name = "txtNogyoKazei8B"
        Me.txtNogyoKazei8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei8B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8B.TabIndex = 37
        Me.txtNogyoKazei8B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei8B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei8B.Value = Nothing
        '
        'txtNogyoKazei8A
        '
        Me.txtNogyoKazei8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei8A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8A.Location = New System.Drawing.Point(176, 469)
        Me.txtNogyoKazei8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8A.Name = "txtNogyoKazei8A"
        Me.txtNogyoKazei8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei8A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8A.TabIndex = 36
        Me.txtNogyoKazei8A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei8A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei8A.Value = Nothing
        '
        'AgriTax8x2Label
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.AgriTax8x2Label.Appearance = Appearance27
        Me.AgriTax8x2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.AgriTax8x2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.AgriTax8x2Label.Location = New System.Drawing.Point(152, 461)
        Me.AgriTax8x2Label.Name = "lblNogyoKazei8x2"
        Me.AgriTax8x2Label.Size = New System.Drawing.Size(21, 40)
        Me.AgriTax8x2Label.TabIndex = 992
        Me.AgriTax8x2Label.Text = "⑧"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine53.Location = New System.Drawing.Point(27, 993)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine53.TabIndex = 991
        Me.JalnorexLine53.TabStop = false
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine52.Location = New System.Drawing.Point(27, 952)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine52.TabIndex = 990
        Me.JalnorexLine52.TabStop = false
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine51.Location = New System.Drawing.Point(27, 911)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine51.TabIndex = 989
        Me.JalnorexLine51.TabStop = false
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine50.Location = New System.Drawing.Point(27, 870)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine50.TabIndex = 988
        Me.JalnorexLine50.TabStop = false
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine49.Location = New System.Drawing.Point(27, 829)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine49.TabIndex = 987
        Me.JalnorexLine49.TabStop = false
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine48.Location = New System.Drawing.Point(27, 788)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine48.TabIndex = 986
        Me.JalnorexLine48.TabStop = false
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine47.Location = New System.Drawing.Point(27, 747)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine47.TabIndex = 985
        Me.JalnorexLine47.TabStop = false
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine46.Location = New System.Drawing.Point(27, 706)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine46.TabIndex = 984
        Me.JalnorexLine46.TabStop = false
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine45.Location = New System.Drawing.Point(27, 665)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine45.TabIndex = 983
        Me.JalnorexLine45.TabStop = false
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine44.Location = New System.Drawing.Point(27, 624)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine44.TabIndex = 982
        Me.JalnorexLine44.TabStop = false
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine43.Location = New System.Drawing.Point(27, 583)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine43.TabIndex = 981
        Me.JalnorexLine43.TabStop = false
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine42.Location = New System.Drawing.Point(27, 542)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine42.TabIndex = 980
        Me.JalnorexLine42.TabStop = false
        '
        'AgriTax8x1Label
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Appearance26.TextVAlignAsString = "Middle"
        Me.AgriTax8x1Label.Appearance = Appearance26
        Me.AgriTax8x1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.AgriTax8x1Label.JustifyFull = true
        Me.AgriTax8x1Label.JustifyPaddingLeft = 2
        Me.AgriTax8x1Label.JustifyPaddingRight = 2
        Me.AgriTax8x1Label.Location = New System.Drawing.Point(28, 461)
        Me.AgriTax8x1Label.Name = "lblNogyoKazei8x1"
        Me.AgriTax8x1Label.Size = New System.Drawing.Size(123, 40)
        Me.AgriTax8x1Label.TabIndex = 979
        Me.AgriTax8x1Label.Text = "租税公課"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine41.Location = New System.Drawing.Point(27, 501)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine41.TabIndex = 978
        Me.JalnorexLine41.TabStop = false
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(27, 461)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1148)
        Me.JalnorexLine40.TabIndex = 977
        Me.JalnorexLine40.TabStop = false
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine39.Location = New System.Drawing.Point(746, 419)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine39.TabIndex = 976
        Me.JalnorexLine39.TabStop = false
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine38.Location = New System.Drawing.Point(604, 419)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine38.TabIndex = 975
        Me.JalnorexLine38.TabStop = false
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine37.Location = New System.Drawing.Point(460, 419)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine37.TabIndex = 974
        Me.JalnorexLine37.TabStop = false
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine36.Location = New System.Drawing.Point(317, 419)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine36.TabIndex = 973
        Me.JalnorexLine36.TabStop = false
        '
        'txtNogyoKazei7A
        '
        Me.txtNogyoKazei7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNogyoKazei7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei7A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNogyoKazei7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei7A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei7A.Location = New System.Drawing.Point(176, 427)
        Me.txtNogyoKazei7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei7A.Name = "txtNogyoKazei7A"
        Me.txtNogyoKazei7A.ReadOnly = True
        Me.txtNogyoKazei7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei7A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei7A.TabIndex = 35
        Me.txtNogyoKazei7A.TabStop = false
        Me.txtNogyoKazei7A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei7A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei7A.Value = Nothing
        '
        'AgriTax7x2Label
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.AgriTax7x2Label.Appearance = Appearance30
        Me.AgriTax7x2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.AgriTax7x2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.AgriTax7x2Label.Location = New System.Drawing.Point(152, 419)
        Me.AgriTax7x2Label.Name = "lblNogyoKazei7x2"
        Me.AgriTax7x2Label.Size = New System.Drawing.Size(21, 40)
        Me.AgriTax7x2Label.TabIndex = 971
        Me.AgriTax7x2Label.Text = "⑦"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 459)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine35.TabIndex = 969
        Me.JalnorexLine35.TabStop = false
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine34.Location = New System.Drawing.Point(746, 378)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine34.TabIndex = 968
        Me.JalnorexLine34.TabStop = false
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine33.Location = New System.Drawing.Point(604, 378)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine33.TabIndex = 967
        Me.JalnorexLine33.TabStop = false
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine32.Location = New System.Drawing.Point(460, 378)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine32.TabIndex = 966
        Me.JalnorexLine32.TabStop = false
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine31.Location = New System.Drawing.Point(317, 378)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine31.TabIndex = 965
        Me.JalnorexLine31.TabStop = false
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine30.Location = New System.Drawing.Point(746, 337)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine30.TabIndex = 963
        Me.JalnorexLine30.TabStop = false
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine29.Location = New System.Drawing.Point(604, 337)
        Me.JalnorexLine29.Name = "JalnorexLine29"
    End Sub

End Class
