Partial Public Class frmShz10PerKazeiFudosan
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.txtFudosanKazei13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei13C.Name = "txtFudosanKazei13C"
        Me.txtFudosanKazei13C.ReadOnly = True
        Me.txtFudosanKazei13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei13C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei13C.TabIndex = 63
        Me.txtFudosanKazei13C.TabStop = False
        Me.txtFudosanKazei13C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei13C.Value = Nothing
        '
        'txtFudosanKazei13B
        '
        Me.txtFudosanKazei13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei13B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei13B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei13B.Location = New System.Drawing.Point(319, 593)
        Me.txtFudosanKazei13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei13B.Name = "txtFudosanKazei13B"
        Me.txtFudosanKazei13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei13B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei13B.TabIndex = 62
        Me.txtFudosanKazei13B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei13B.Value = Nothing
        '
        'txtFudosanKazei13A
        '
        Me.txtFudosanKazei13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei13A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei13A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei13A.Location = New System.Drawing.Point(176, 593)
        Me.txtFudosanKazei13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei13A.Name = "txtFudosanKazei13A"
        Me.txtFudosanKazei13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei13A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei13A.TabIndex = 61
        Me.txtFudosanKazei13A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei13A.Value = Nothing
        '
        'txtFudosanKazei12B
        '
        Me.txtFudosanKazei12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei12B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei12B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12B.Location = New System.Drawing.Point(319, 553)
        Me.txtFudosanKazei12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei12B.Name = "txtFudosanKazei12B"
        Me.txtFudosanKazei12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei12B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12B.TabIndex = 56
        Me.txtFudosanKazei12B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei12B.Value = Nothing
        '
        'txtFudosanKazei12C
        '
        Me.txtFudosanKazei12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei12C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei12C.Location = New System.Drawing.Point(462, 553)
        Me.txtFudosanKazei12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei12C.Name = "txtFudosanKazei12C"
        Me.txtFudosanKazei12C.ReadOnly = True
        Me.txtFudosanKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei12C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12C.TabIndex = 57
        Me.txtFudosanKazei12C.TabStop = False
        Me.txtFudosanKazei12C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei12C.Value = Nothing
        '
        'txtFudosanKazei12E
        '
        Me.txtFudosanKazei12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei12E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei12E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12E.Location = New System.Drawing.Point(748, 553)
        Me.txtFudosanKazei12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei12E.Name = "txtFudosanKazei12E"
        Me.txtFudosanKazei12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei12E.Size = New System.Drawing.Size(139, 24)
        Me.txtFudosanKazei12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12E.TabIndex = 59
        Me.txtFudosanKazei12E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei12E.Value = Nothing
        '
        'txtFudosanKazei12D
        '
        Me.txtFudosanKazei12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei12D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei12D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12D.Location = New System.Drawing.Point(605, 553)
        Me.txtFudosanKazei12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei12D.Name = "txtFudosanKazei12D"
        Me.txtFudosanKazei12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei12D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12D.TabIndex = 58
        Me.txtFudosanKazei12D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei12D.Value = Nothing
        '
        'txtFudosanKazei12A
        '
        Me.txtFudosanKazei12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei12A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12A.Location = New System.Drawing.Point(176, 553)
        Me.txtFudosanKazei12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei12A.Name = "txtFudosanKazei12A"
        Me.txtFudosanKazei12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei12A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12A.TabIndex = 55
        Me.txtFudosanKazei12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei12A.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine24.Location = New System.Drawing.Point(27, 584)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine24.TabIndex = 1246
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine25.Location = New System.Drawing.Point(27, 543)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine25.TabIndex = 1242
        Me.JalnorexLine25.TabStop = False
        '
        'txtFudosanKazei11E
        '
        Me.txtFudosanKazei11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11E.Location = New System.Drawing.Point(748, 511)
        Me.txtFudosanKazei11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11E.Name = "txtFudosanKazei11E"
        Me.txtFudosanKazei11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei11E.Size = New System.Drawing.Size(139, 24)
        Me.txtFudosanKazei11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11E.TabIndex = 52
        Me.txtFudosanKazei11E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11E.Value = Nothing
        '
        'txtFudosanKazei11D
        '
        Me.txtFudosanKazei11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11D.Location = New System.Drawing.Point(605, 511)
        Me.txtFudosanKazei11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11D.Name = "txtFudosanKazei11D"
        Me.txtFudosanKazei11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei11D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11D.TabIndex = 51
        Me.txtFudosanKazei11D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11D.Value = Nothing
        '
        'txtFudosanKazei11C
        '
        Me.txtFudosanKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei11C.Location = New System.Drawing.Point(462, 511)
        Me.txtFudosanKazei11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11C.Name = "txtFudosanKazei11C"
        Me.txtFudosanKazei11C.ReadOnly = True
        Me.txtFudosanKazei11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei11C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11C.TabIndex = 50
        Me.txtFudosanKazei11C.TabStop = False
        Me.txtFudosanKazei11C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11C.Value = Nothing
        '
        'txtFudosanKazei11B
        '
        Me.txtFudosanKazei11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11B.Location = New System.Drawing.Point(319, 511)
        Me.txtFudosanKazei11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11B.Name = "txtFudosanKazei11B"
        Me.txtFudosanKazei11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei11B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11B.TabIndex = 49
        Me.txtFudosanKazei11B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11B.Value = Nothing
        '
        'txtFudosanKazei11A
        '
        Me.txtFudosanKazei11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11A.Location = New System.Drawing.Point(176, 511)
        Me.txtFudosanKazei11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11A.Name = "txtFudosanKazei11A"
        Me.txtFudosanKazei11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei11A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11A.TabIndex = 48
        Me.txtFudosanKazei11A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11A.Value = Nothing
        '
        'txtFudosanKazei10B
        '
        Me.txtFudosanKazei10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10B.Location = New System.Drawing.Point(319, 471)
        Me.txtFudosanKazei10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10B.Name = "txtFudosanKazei10B"
        Me.txtFudosanKazei10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei10B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10B.TabIndex = 43
        Me.txtFudosanKazei10B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei10B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10B.Value = Nothing
        '
        'txtFudosanKazei10C
        '
        Me.txtFudosanKazei10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFudosanKazei10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei10C.Location = New System.Drawing.Point(462, 471)
        Me.txtFudosanKazei10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10C.Name = "txtFudosanKazei10C"
        Me.txtFudosanKazei10C.ReadOnly = True
        Me.txtFudosanKazei10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei10C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10C.TabIndex = 44
        Me.txtFudosanKazei10C.TabStop = False
        Me.txtFudosanKazei10C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10C.Value = Nothing
        '
        'txtFudosanKazei10E
        '
        Me.txtFudosanKazei10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
    End Sub

End Class
