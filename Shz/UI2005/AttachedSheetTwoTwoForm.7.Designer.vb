Option Explicit On
Partial Public Class frmShz10PerFuhyo22
    Inherits frmShz8PerTreePageBase

    '注释: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtFhyo2_2Kingaku16C
        '
        Me.txtFhyo2_2Kingaku16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku16C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16C.TabIndex = 31
        Me.txtFhyo2_2Kingaku16C.TabStop = False
        Me.txtFhyo2_2Kingaku16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku16C.Value = Nothing
        '
        'txtFhyo2_2Kingaku15C
        '
        Me.txtFhyo2_2Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku15C.Location = New System.Drawing.Point(289, 625)
        Me.txtFhyo2_2Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku15C.Name = "txtFhyo2_2Kingaku15C"
        Me.txtFhyo2_2Kingaku15C.ReadOnly = True
        Me.txtFhyo2_2Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku15C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15C.TabIndex = 27
        Me.txtFhyo2_2Kingaku15C.TabStop = False
        Me.txtFhyo2_2Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku15C.Value = Nothing
        '
        'txtFhyo2_2Kingaku14C
        '
        Me.txtFhyo2_2Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku14C.Location = New System.Drawing.Point(289, 584)
        Me.txtFhyo2_2Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku14C.Name = "txtFhyo2_2Kingaku14C"
        Me.txtFhyo2_2Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku14C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku14C.TabIndex = 23
        Me.txtFhyo2_2Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku14C.Value = Nothing
        '
        'txtFhyo2_2Kingaku13C
        '
        Me.txtFhyo2_2Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku13C.Location = New System.Drawing.Point(289, 543)
        Me.txtFhyo2_2Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku13C.Name = "txtFhyo2_2Kingaku13C"
        Me.txtFhyo2_2Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku13C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku13C.TabIndex = 19
        Me.txtFhyo2_2Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku13C.Value = Nothing
        '
        'txtFhyo2_2Kingaku10C
        '
        Me.txtFhyo2_2Kingaku10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku10C.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10C.Location = New System.Drawing.Point(289, 420)
        Me.txtFhyo2_2Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku10C.Name = "txtFhyo2_2Kingaku10C"
        Me.txtFhyo2_2Kingaku10C.ReadOnly = True
        Me.txtFhyo2_2Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku10C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10C.TabIndex = 13
        Me.txtFhyo2_2Kingaku10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku10C.Value = Nothing
        '
        'txtFhyo2_2Kingaku25B
        '
        Me.txtFhyo2_2Kingaku25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku25B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku25B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku25B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku25B.Location = New System.Drawing.Point(146, 1035)
        Me.txtFhyo2_2Kingaku25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku25B.Name = "txtFhyo2_2Kingaku25B"
        Me.txtFhyo2_2Kingaku25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku25B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku25B.TabIndex = 66
        Me.txtFhyo2_2Kingaku25B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku25B.Value = Nothing
        '
        'txtFhyo2_2Kingaku24B
        '
        Me.txtFhyo2_2Kingaku24B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku24B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku24B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku24B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku24B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku24B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku24B.Location = New System.Drawing.Point(146, 994)
        Me.txtFhyo2_2Kingaku24B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku24B.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku24B.Name = "txtFhyo2_2Kingaku24B"
        Me.txtFhyo2_2Kingaku24B.ReadOnly = True
        Me.txtFhyo2_2Kingaku24B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku24B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku24B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24B.TabIndex = 62
        Me.txtFhyo2_2Kingaku24B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku24B.Value = Nothing
        '
        'txtFhyo2_2Kingaku23B
        '
        Me.txtFhyo2_2Kingaku23B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku23B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku23B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku23B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku23B.Location = New System.Drawing.Point(146, 953)
        Me.txtFhyo2_2Kingaku23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku23B.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku23B.Name = "txtFhyo2_2Kingaku23B"
        Me.txtFhyo2_2Kingaku23B.ReadOnly = True
        Me.txtFhyo2_2Kingaku23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku23B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23B.TabIndex = 58
        Me.txtFhyo2_2Kingaku23B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku23B.Value = Nothing
        '
        'txtFhyo2_2Kingaku22B
        '
        Me.txtFhyo2_2Kingaku22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku22B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku22B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku22B.Location = New System.Drawing.Point(146, 912)
        Me.txtFhyo2_2Kingaku22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku22B.Name = "txtFhyo2_2Kingaku22B"
        Me.txtFhyo2_2Kingaku22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku22B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22B.TabIndex = 54
        Me.txtFhyo2_2Kingaku22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku22B.Value = Nothing
        '
        'txtFhyo2_2Kingaku21B
        '
        Me.txtFhyo2_2Kingaku21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku21B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku21B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku21B.Location = New System.Drawing.Point(146, 871)
        Me.txtFhyo2_2Kingaku21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku21B.Name = "txtFhyo2_2Kingaku21B"
        Me.txtFhyo2_2Kingaku21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku21B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21B.TabIndex = 50
        Me.txtFhyo2_2Kingaku21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku21B.Value = Nothing
        '
        'txtFhyo2_2Kingaku20B
        '
        Me.txtFhyo2_2Kingaku20B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku20B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku20B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku20B.Location = New System.Drawing.Point(146, 830)
        Me.txtFhyo2_2Kingaku20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku20B.Name = "txtFhyo2_2Kingaku20B"
        Me.txtFhyo2_2Kingaku20B.ReadOnly = True
        Me.txtFhyo2_2Kingaku20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku20B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20B.TabIndex = 46
        Me.txtFhyo2_2Kingaku20B.TabStop = False
        Me.txtFhyo2_2Kingaku20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku20B.Value = Nothing
        '
        'txtFhyo2_2Kingaku19B
        '
        Me.txtFhyo2_2Kingaku19B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku19B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku19B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku19B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku19B.Location = New System.Drawing.Point(146, 789)
        Me.txtFhyo2_2Kingaku19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku19B.Name = "txtFhyo2_2Kingaku19B"
        Me.txtFhyo2_2Kingaku19B.ReadOnly = True
        Me.txtFhyo2_2Kingaku19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku19B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku19B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19B.TabIndex = 42
        Me.txtFhyo2_2Kingaku19B.TabStop = False
        Me.txtFhyo2_2Kingaku19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku19B.Value = Nothing
        '
        'txtFhyo2_2Kingaku18B
        '
        Me.txtFhyo2_2Kingaku18B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku18B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku18B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku18B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku18B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku18B.Location = New System.Drawing.Point(146, 748)
        Me.txtFhyo2_2Kingaku18B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku18B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku18B.Name = "txtFhyo2_2Kingaku18B"
        Me.txtFhyo2_2Kingaku18B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku18B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku18B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18B.TabIndex = 38
        Me.txtFhyo2_2Kingaku18B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku18B.Value = Nothing
        '
        'txtFhyo2_2Kingaku17B
        '
        Me.txtFhyo2_2Kingaku17B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku17B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku17B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku17B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku17B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku17B.Location = New System.Drawing.Point(146, 707)
        Me.txtFhyo2_2Kingaku17B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku17B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku17B.Name = "txtFhyo2_2Kingaku17B"
        Me.txtFhyo2_2Kingaku17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku17B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku17B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17B.TabIndex = 34
        Me.txtFhyo2_2Kingaku17B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku17B.Value = Nothing
        '
        'txtFhyo2_2Kingaku16B
        '
        Me.txtFhyo2_2Kingaku16B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku16B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku16B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtFhyo2_2Kingaku16B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku16B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku16B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku16B.Location = New System.Drawing.Point(146, 666)
        Me.txtFhyo2_2Kingaku16B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku16B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku16B.Name = "txtFhyo2_2Kingaku16B"
        Me.txtFhyo2_2Kingaku16B.ReadOnly = True
        Me.txtFhyo2_2Kingaku16B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFhyo2_2Kingaku16B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku16B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16B.TabIndex = 30
        Me.txtFhyo2_2Kingaku16B.TabStop = False
        Me.txtFhyo2_2Kingaku16B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_2Kingaku16B.Value = Nothing
    End Sub

End Class
