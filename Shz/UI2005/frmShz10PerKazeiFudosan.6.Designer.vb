Imports System.ComponentModel

Partial Public Class frmShz10PerKazeiFudosan
    Inherits frmShz8PerTreePageBase

  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart7()
    Me.txtFudosanKazei4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei4C.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei4C.TabIndex = 21
    Me.txtFudosanKazei4C.TabStop = False
    Me.txtFudosanKazei4C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei4C.Value = Nothing
    '
    'txtFudosanKazei4B
    '
    Me.txtFudosanKazei4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei4B.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei4B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei4B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei4B.Location = New System.Drawing.Point(319, 223)
    Me.txtFudosanKazei4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei4B.Name = "txtFudosanKazei4B"
    Me.txtFudosanKazei4B.ReadOnly = True
    Me.txtFudosanKazei4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei4B.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei4B.TabIndex = 20
    Me.txtFudosanKazei4B.TabStop = False
    Me.txtFudosanKazei4B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei4B.Value = Nothing
    '
    'txtFudosanKazei4A
    '
    Me.txtFudosanKazei4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei4A.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei4A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei4A.Location = New System.Drawing.Point(176, 223)
    Me.txtFudosanKazei4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei4A.Name = "txtFudosanKazei4A"
    Me.txtFudosanKazei4A.ReadOnly = True
    Me.txtFudosanKazei4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei4A.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei4A.TabIndex = 19
    Me.txtFudosanKazei4A.TabStop = False
    Me.txtFudosanKazei4A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei4A.Value = Nothing
    '
    'txtFudosanKazei2E
    '
    Me.txtFudosanKazei2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei2E.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei2E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei2E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei2E.Location = New System.Drawing.Point(748, 141)
    Me.txtFudosanKazei2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei2E.Name = "txtFudosanKazei2E"
    Me.txtFudosanKazei2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei2E.Size = New System.Drawing.Size(139, 24)
    Me.txtFudosanKazei2E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei2E.TabIndex = 10
    Me.txtFudosanKazei2E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei2E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei2E.Value = Nothing
    '
    'txtFudosanKazei3E
    '
    Me.txtFudosanKazei3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei3E.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei3E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3E.Location = New System.Drawing.Point(748, 182)
    Me.txtFudosanKazei3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei3E.Name = "txtFudosanKazei3E"
    Me.txtFudosanKazei3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei3E.Size = New System.Drawing.Size(139, 24)
    Me.txtFudosanKazei3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3E.TabIndex = 17
    Me.txtFudosanKazei3E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei3E.Value = Nothing
    '
    'txtFudosanKazei2D
    '
    Me.txtFudosanKazei2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei2D.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei2D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei2D.Location = New System.Drawing.Point(605, 141)
    Me.txtFudosanKazei2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei2D.Name = "txtFudosanKazei2D"
    Me.txtFudosanKazei2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei2D.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei2D.TabIndex = 9
    Me.txtFudosanKazei2D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei2D.Value = Nothing
    '
    'txtFudosanKazei3D
    '
    Me.txtFudosanKazei3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei3D.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei3D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3D.Location = New System.Drawing.Point(605, 182)
    Me.txtFudosanKazei3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei3D.Name = "txtFudosanKazei3D"
    Me.txtFudosanKazei3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei3D.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3D.TabIndex = 16
    Me.txtFudosanKazei3D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei3D.Value = Nothing
    '
    'txtFudosanKazei3C
    '
    Me.txtFudosanKazei3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei3C.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei3C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei3C.Location = New System.Drawing.Point(462, 182)
    Me.txtFudosanKazei3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei3C.Name = "txtFudosanKazei3C"
    Me.txtFudosanKazei3C.ReadOnly = True
    Me.txtFudosanKazei3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei3C.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3C.TabIndex = 15
    Me.txtFudosanKazei3C.TabStop = False
    Me.txtFudosanKazei3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei3C.Value = Nothing
    '
    'txtFudosanKazei3B
    '
    Me.txtFudosanKazei3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei3B.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei3B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3B.Location = New System.Drawing.Point(319, 182)
    Me.txtFudosanKazei3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei3B.Name = "txtFudosanKazei3B"
    Me.txtFudosanKazei3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei3B.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3B.TabIndex = 14
    Me.txtFudosanKazei3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei3B.Value = Nothing
    '
    'txtFudosanKazei3A
    '
    Me.txtFudosanKazei3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei3A.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei3A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei3A.Location = New System.Drawing.Point(176, 182)
    Me.txtFudosanKazei3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei3A.Name = "txtFudosanKazei3A"
    Me.txtFudosanKazei3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei3A.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei3A.TabIndex = 13
    Me.txtFudosanKazei3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei3A.Value = Nothing
    '
    'txtFudosanKazei1E
    '
    Me.txtFudosanKazei1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei1E.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei1E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1E.Location = New System.Drawing.Point(748, 107)
    Me.txtFudosanKazei1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei1E.Name = "txtFudosanKazei1E"
    Me.txtFudosanKazei1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei1E.Size = New System.Drawing.Size(139, 24)
    Me.txtFudosanKazei1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1E.TabIndex = 4
    Me.txtFudosanKazei1E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei1E.Value = Nothing
    '
    'txtFudosanKazei1D
    '
    Me.txtFudosanKazei1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei1D.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1D.Location = New System.Drawing.Point(605, 107)
    Me.txtFudosanKazei1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei1D.Name = "txtFudosanKazei1D"
    Me.txtFudosanKazei1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei1D.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1D.TabIndex = 3
    Me.txtFudosanKazei1D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei1D.Value = Nothing
    '
    'txtFudosanKazei1C
    '
    Me.txtFudosanKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei1C.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFudosanKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
    Me.txtFudosanKazei1C.Location = New System.Drawing.Point(462, 107)
    Me.txtFudosanKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei1C.Name = "txtFudosanKazei1C"
    Me.txtFudosanKazei1C.ReadOnly = True
    Me.txtFudosanKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei1C.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1C.TabIndex = 2
    Me.txtFudosanKazei1C.TabStop = False
    Me.txtFudosanKazei1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei1C.Value = Nothing
    '
    'txtFudosanKazei1B
    '
    Me.txtFudosanKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei1B.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1B.Location = New System.Drawing.Point(319, 107)
    Me.txtFudosanKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei1B.Name = "txtFudosanKazei1B"
    Me.txtFudosanKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei1B.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1B.TabIndex = 1
    Me.txtFudosanKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei1B.Value = Nothing
    '
    'txtFudosanKazei1A
    '
    Me.txtFudosanKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei1A.Location = New System.Drawing.Point(176, 107)
    Me.txtFudosanKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFudosanKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFudosanKazei1A.Name = "txtFudosanKazei1A"
    Me.txtFudosanKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFudosanKazei1A.Size = New System.Drawing.Size(138, 24)
    Me.txtFudosanKazei1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei1A.TabIndex = 0
    Me.txtFudosanKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtFudosanKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFudosanKazei1A.Value = Nothing
    '
    'txtFudosanKazei2A
    '
    Me.txtFudosanKazei2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFudosanKazei2A.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
    Me.txtFudosanKazei2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFudosanKazei2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtFudosanKazei2A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtFudosanKazei2A.Location = New System.Drawing.Point(176, 141)
    Me.txtFudosanKazei2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
  End Sub

End Class
