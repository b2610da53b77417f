Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart7()
        Me.txtFhyo22Kingaku20C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku20C.Location = New System.Drawing.Point(289, 871)
        Me.txtFhyo22Kingaku20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku20C.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku20C.Name = "txtFhyo22Kingaku20C"
        Me.txtFhyo22Kingaku20C.ReadOnly = True
        Me.txtFhyo22Kingaku20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku20C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku20C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20C.TabIndex = 64
        Me.txtFhyo22Kingaku20C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku20C.Value = Nothing
        '
        'txtFhyo22Kingaku19C
        '
        Me.txtFhyo22Kingaku19C.CalculateValue = 0D
        Me.txtFhyo22Kingaku19C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku19C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku19C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku19C.Location = New System.Drawing.Point(289, 830)
        Me.txtFhyo22Kingaku19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku19C.Name = "txtFhyo22Kingaku19C"
        Me.txtFhyo22Kingaku19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku19C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku19C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku19C.TabIndex = 60
        Me.txtFhyo22Kingaku19C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku19C.Value = Nothing
        '
        'txtFhyo22Kingaku18C
        '
        Me.txtFhyo22Kingaku18C.CalculateValue = 0D
        Me.txtFhyo22Kingaku18C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku18C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku18C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku18C.Location = New System.Drawing.Point(289, 789)
        Me.txtFhyo22Kingaku18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku18C.Name = "txtFhyo22Kingaku18C"
        Me.txtFhyo22Kingaku18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku18C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku18C.TabIndex = 56
        Me.txtFhyo22Kingaku18C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku18C.Value = Nothing
        '
        'txtFhyo22Kingaku17C
        '
        Me.txtFhyo22Kingaku17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku17C.CalculateValue = 0D
        Me.txtFhyo22Kingaku17C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku17C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku17C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku17C.Location = New System.Drawing.Point(289, 748)
        Me.txtFhyo22Kingaku17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku17C.Name = "txtFhyo22Kingaku17C"
        Me.txtFhyo22Kingaku17C.ReadOnly = True
        Me.txtFhyo22Kingaku17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku17C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku17C.TabIndex = 52
        Me.txtFhyo22Kingaku17C.TabStop = False
        Me.txtFhyo22Kingaku17C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku17C.Value = Nothing
        '
        'txtFhyo22Kingaku16C
        '
        Me.txtFhyo22Kingaku16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku16C.CalculateValue = 0D
        Me.txtFhyo22Kingaku16C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku16C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku16C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku16C.Location = New System.Drawing.Point(289, 707)
        Me.txtFhyo22Kingaku16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku16C.Name = "txtFhyo22Kingaku16C"
        Me.txtFhyo22Kingaku16C.ReadOnly = True
        Me.txtFhyo22Kingaku16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku16C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku16C.TabIndex = 48
        Me.txtFhyo22Kingaku16C.TabStop = False
        Me.txtFhyo22Kingaku16C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku16C.Value = Nothing
        '
        'txtFhyo22Kingaku15C
        '
        Me.txtFhyo22Kingaku15C.CalculateValue = 0D
        Me.txtFhyo22Kingaku15C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku15C.Location = New System.Drawing.Point(289, 666)
        Me.txtFhyo22Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku15C.Name = "txtFhyo22Kingaku15C"
        Me.txtFhyo22Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku15C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku15C.TabIndex = 44
        Me.txtFhyo22Kingaku15C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku15C.Value = Nothing
        '
        'txtFhyo22Kingaku14C
        '
        Me.txtFhyo22Kingaku14C.CalculateValue = 0D
        Me.txtFhyo22Kingaku14C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku14C.Location = New System.Drawing.Point(289, 625)
        Me.txtFhyo22Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku14C.Name = "txtFhyo22Kingaku14C"
        Me.txtFhyo22Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku14C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku14C.TabIndex = 40
        Me.txtFhyo22Kingaku14C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku14C.Value = Nothing
        '
        'txtFhyo22Kingaku13C
        '
        Me.txtFhyo22Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku13C.CalculateValue = 0D
        Me.txtFhyo22Kingaku13C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku13C.Location = New System.Drawing.Point(289, 584)
        Me.txtFhyo22Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku13C.Name = "txtFhyo22Kingaku13C"
        Me.txtFhyo22Kingaku13C.ReadOnly = True
        Me.txtFhyo22Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku13C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku13C.TabIndex = 36
        Me.txtFhyo22Kingaku13C.TabStop = False
        Me.txtFhyo22Kingaku13C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku13C.Value = Nothing
        '
        'txtFhyo22Kingaku12C
        '
        Me.txtFhyo22Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku12C.CalculateValue = 0D
        Me.txtFhyo22Kingaku12C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku12C.Location = New System.Drawing.Point(289, 543)
        Me.txtFhyo22Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku12C.Name = "txtFhyo22Kingaku12C"
        Me.txtFhyo22Kingaku12C.ReadOnly = True
        Me.txtFhyo22Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku12C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku12C.TabIndex = 32
        Me.txtFhyo22Kingaku12C.TabStop = False
        Me.txtFhyo22Kingaku12C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku12C.Value = Nothing
        '
        'txtFhyo22Kingaku11C
        '
        Me.txtFhyo22Kingaku11C.CalculateValue = 0D
        Me.txtFhyo22Kingaku11C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku11C.Location = New System.Drawing.Point(289, 502)
        Me.txtFhyo22Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku11C.Name = "txtFhyo22Kingaku11C"
        Me.txtFhyo22Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku11C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku11C.TabIndex = 28
        Me.txtFhyo22Kingaku11C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku11C.Value = Nothing
        '
        'txtFhyo22Kingaku10C
        '
        Me.txtFhyo22Kingaku10C.CalculateValue = 0D
        Me.txtFhyo22Kingaku10C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku10C.Location = New System.Drawing.Point(289, 461)
        Me.txtFhyo22Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku10C.Name = "txtFhyo22Kingaku10C"
        Me.txtFhyo22Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku10C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku10C.TabIndex = 24
        Me.txtFhyo22Kingaku10C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku10C.Value = Nothing
        '
        'txtFhyo22Kingaku9C
        '
        Me.txtFhyo22Kingaku9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku9C.CalculateValue = 0D
        Me.txtFhyo22Kingaku9C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku9C.Location = New System.Drawing.Point(289, 420)
        Me.txtFhyo22Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku9C.Name = "txtFhyo22Kingaku9C"
        Me.txtFhyo22Kingaku9C.ReadOnly = True
        Me.txtFhyo22Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku9C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku9C.TabIndex = 20
        Me.txtFhyo22Kingaku9C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku9C.Value = Nothing
        '
        'txtFhyo22Kingaku22B
        '
        Me.txtFhyo22Kingaku22B.CalculateValue = 0D
        Me.txtFhyo22Kingaku22B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku22B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku22B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo22Kingaku22B.Location = New System.Drawing.Point(146, 953)
        Me.txtFhyo22Kingaku22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku22B.Name = "txtFhyo22Kingaku22B"
        Me.txtFhyo22Kingaku22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku22B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku22B.TabIndex = 71
        Me.txtFhyo22Kingaku22B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku22B.Value = Nothing
        '
        'txtFhyo22Kingaku21B
        '
        Me.txtFhyo22Kingaku21B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku21B.CalculateValue = 0D
        Me.txtFhyo22Kingaku21B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku21B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku21B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku21B.Location = New System.Drawing.Point(146, 912)
        Me.txtFhyo22Kingaku21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku21B.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku21B.Name = "txtFhyo22Kingaku21B"
        Me.txtFhyo22Kingaku21B.ReadOnly = True
        Me.txtFhyo22Kingaku21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku21B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku21B.TabIndex = 67
        Me.txtFhyo22Kingaku21B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo22Kingaku21B.Value = Nothing
        '
        'txtFhyo22Kingaku20B
        '
        Me.txtFhyo22Kingaku20B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku20B.CalculateValue = 0D
        Me.txtFhyo22Kingaku20B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo22Kingaku20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku20B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku20B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku20B.Location = New System.Drawing.Point(146, 871)
        Me.txtFhyo22Kingaku20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku20B.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku20B.Name = "txtFhyo22Kingaku20B"
        Me.txtFhyo22Kingaku20B.ReadOnly = True
        Me.txtFhyo22Kingaku20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo22Kingaku20B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku20B.TabIndex = 63
    End Sub

End Class
