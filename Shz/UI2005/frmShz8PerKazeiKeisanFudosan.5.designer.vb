Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        txtFudosanKazei14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei14A.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei14A.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei14A.TabIndex = 74
        txtFudosanKazei14A.TabStop = False
        txtFudosanKazei14A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei14A.Value = Nothing
        txtFudosanKazei14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei14C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei14C.Location = New System.Drawing.Point(462, 607)
        txtFudosanKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei14C.Name = "txtFudosanKazei14C"
        txtFudosanKazei14C.ReadOnly = True
        txtFudosanKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei14C.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei14C.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei14C.TabIndex = 76
        txtFudosanKazei14C.TabStop = False
        txtFudosanKazei14C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei14C.Value = Nothing
        'JalnorexLine27
        '
        JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Down2
        JalnorexLine27.Location = New System.Drawing.Point(27, 598)
        JalnorexLine27.Name = "JalnorexLine27"
        JalnorexLine27.Size = New System.Drawing.Size(861, 1)
        JalnorexLine27.TabIndex = 1254
        JalnorexLine27.TabStop = False
        'txtFudosanKazei13E
        '
        txtFudosanKazei13E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei13E.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei13E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei13E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei13E.Location = New System.Drawing.Point(748, 566)
        txtFudosanKazei13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei13E.Name = "txtFudosanKazei13E"
        txtFudosanKazei13E.ReadOnly = True
        txtFudosanKazei13E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei13E.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei13E.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13E.TabIndex = 73
        txtFudosanKazei13E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei13E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei13E.Value = Nothing
        'txtFudosanKazei13D
        '
        txtFudosanKazei13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei13D.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei13D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei13D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei13D.Location = New System.Drawing.Point(605, 566)
        txtFudosanKazei13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei13D.Name = "txtFudosanKazei13D"
        txtFudosanKazei13D.ReadOnly = True
        txtFudosanKazei13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei13D.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei13D.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13D.TabIndex = 72
        txtFudosanKazei13D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei13D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei13D.Value = Nothing
        'txtFudosanKazei13C
        '
        txtFudosanKazei13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei13C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei13C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei13C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei13C.Location = New System.Drawing.Point(462, 566)
        txtFudosanKazei13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei13C.Name = "txtFudosanKazei13C"
        txtFudosanKazei13C.ReadOnly = True
        txtFudosanKazei13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei13C.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei13C.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13C.TabIndex = 71
        txtFudosanKazei13C.TabStop = False
        txtFudosanKazei13C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei13C.Value = Nothing
        'txtFudosanKazei13B
        '
        txtFudosanKazei13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei13B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei13B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei13B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei13B.Location = New System.Drawing.Point(319, 566)
        txtFudosanKazei13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei13B.Name = "txtFudosanKazei13B"
        txtFudosanKazei13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei13B.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei13B.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13B.TabIndex = 70
        txtFudosanKazei13B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei13B.Value = Nothing
        'txtFudosanKazei13A
        '
        txtFudosanKazei13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei13A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei13A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei13A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei13A.Location = New System.Drawing.Point(176, 566)
        txtFudosanKazei13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei13A.Name = "txtFudosanKazei13A"
        txtFudosanKazei13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei13A.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei13A.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei13A.TabIndex = 69
        txtFudosanKazei13A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei13A.Value = Nothing
        'txtFudosanKazei12B
        '
        txtFudosanKazei12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei12B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei12B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei12B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei12B.Location = New System.Drawing.Point(319, 526)
        txtFudosanKazei12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei12B.Name = "txtFudosanKazei12B"
        txtFudosanKazei12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei12B.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei12B.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12B.TabIndex = 65
        txtFudosanKazei12B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei12B.Value = Nothing
        'txtFudosanKazei12C
        '
        txtFudosanKazei12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei12C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei12C.Location = New System.Drawing.Point(462, 526)
        txtFudosanKazei12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei12C.Name = "txtFudosanKazei12C"
        txtFudosanKazei12C.ReadOnly = True
        txtFudosanKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei12C.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei12C.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12C.TabIndex = 66
        txtFudosanKazei12C.TabStop = False
        txtFudosanKazei12C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei12C.Value = Nothing
        'txtFudosanKazei12E
        '
        txtFudosanKazei12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei12E.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei12E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei12E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei12E.Location = New System.Drawing.Point(748, 526)
        txtFudosanKazei12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei12E.Name = "txtFudosanKazei12E"
        txtFudosanKazei12E.ReadOnly = True
        txtFudosanKazei12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei12E.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei12E.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12E.TabIndex = 68
        txtFudosanKazei12E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei12E.Value = Nothing
        'txtFudosanKazei12D
        '
        txtFudosanKazei12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei12D.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei12D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei12D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei12D.Location = New System.Drawing.Point(605, 526)
        txtFudosanKazei12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei12D.Name = "txtFudosanKazei12D"
        txtFudosanKazei12D.ReadOnly = True
        txtFudosanKazei12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei12D.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei12D.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12D.TabIndex = 67
        txtFudosanKazei12D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei12D.Value = Nothing
        'txtFudosanKazei12A
        '
        txtFudosanKazei12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei12A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei12A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFudosanKazei12A.Location = New System.Drawing.Point(176, 526)
        txtFudosanKazei12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei12A.Name = "txtFudosanKazei12A"
        txtFudosanKazei12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei12A.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei12A.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei12A.TabIndex = 64
        txtFudosanKazei12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei12A.Value = Nothing
        'JalnorexLine24
        '
        JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Down2
        JalnorexLine24.Location = New System.Drawing.Point(27, 557)
        JalnorexLine24.Name = "JalnorexLine24"
        JalnorexLine24.Size = New System.Drawing.Size(861, 1)
        JalnorexLine24.TabIndex = 1246
        JalnorexLine24.TabStop = False
        'JalnorexLine25
        '
        JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Down2
        JalnorexLine25.Location = New System.Drawing.Point(27, 516)
        JalnorexLine25.Name = "JalnorexLine25"
        JalnorexLine25.Size = New System.Drawing.Size(861, 1)
        JalnorexLine25.TabIndex = 1242
        JalnorexLine25.TabStop = False
        'txtFudosanKazei11E
        '
        txtFudosanKazei11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei11E.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei11E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei11E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei11E.Location = New System.Drawing.Point(748, 484)
        txtFudosanKazei11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei11E.Name = "txtFudosanKazei11E"
        txtFudosanKazei11E.ReadOnly = True
        txtFudosanKazei11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei11E.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei11E.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei11E.TabIndex = 62
        txtFudosanKazei11E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei11E.Value = Nothing
        'txtFudosanKazei11D
        '
        txtFudosanKazei11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei11D.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei11D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei11D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        txtFudosanKazei11D.Location = New System.Drawing.Point(605, 484)
        txtFudosanKazei11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei11D.Name = "txtFudosanKazei11D"
        txtFudosanKazei11D.ReadOnly = True
        txtFudosanKazei11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFudosanKazei11D.Size = New System.Drawing.Size(138, 24)
        txtFudosanKazei11D.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.ButtonPosition), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei11D.TabIndex = 61
        txtFudosanKazei11D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtFudosanKazei11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFudosanKazei11D.Value = Nothing
        'txtFudosanKazei11C
        '
        txtFudosanKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFudosanKazei11C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        txtFudosanKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFudosanKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFudosanKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFudosanKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFudosanKazei11C.Location = New System.Drawing.Point(462, 484)
        txtFudosanKazei11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFudosanKazei11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFudosanKazei11C.Name = "txtFudosanKazei11C"
        txtFudosanKazei11C.ReadOnly = True
    End Sub

End Class
