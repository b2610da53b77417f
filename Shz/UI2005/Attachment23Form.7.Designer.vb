Partial Public Class frmShzVR030Fuhyo23
    Inherits frmShz8PerTreePageBase

    '''****************************************************************************************************
    ''' <summary>
    ''' コンポーネント初期化
    ''' </summary>
    '''****************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'txtFhyo2_3Kingaku21C
        '
        Me.txtFhyo2_3Kingaku21C.Location = New System.Drawing.Point(314, 871)
        Me.txtFhyo2_3Kingaku21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku21C.Name = "txtFhyo2_3Kingaku21C"
        Me.txtFhyo2_3Kingaku21C.ReadOnly = True
        Me.txtFhyo2_3Kingaku21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku21C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku21C.TabIndex = 60
        Me.txtFhyo2_3Kingaku21C.TabStop = False
        Me.txtFhyo2_3Kingaku21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku21C.Value = Nothing
        '
        'txtFhyo2_3Kingaku20C
        '
        Me.txtFhyo2_3Kingaku20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku20C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku20C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku20C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku20C.Location = New System.Drawing.Point(314, 830)
        Me.txtFhyo2_3Kingaku20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku20C.Name = "txtFhyo2_3Kingaku20C"
        Me.txtFhyo2_3Kingaku20C.ReadOnly = True
        Me.txtFhyo2_3Kingaku20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku20C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku20C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku20C.TabIndex = 56
        Me.txtFhyo2_3Kingaku20C.TabStop = False
        Me.txtFhyo2_3Kingaku20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku20C.Value = Nothing
        '
        'txtFhyo2_3Kingaku19C
        '
        Me.txtFhyo2_3Kingaku19C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku19C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku19C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku19C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku19C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku19C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku19C.Location = New System.Drawing.Point(314, 789)
        Me.txtFhyo2_3Kingaku19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku19C.Name = "txtFhyo2_3Kingaku19C"
        Me.txtFhyo2_3Kingaku19C.ReadOnly = True
        Me.txtFhyo2_3Kingaku19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku19C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku19C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku19C.TabIndex = 52
        Me.txtFhyo2_3Kingaku19C.TabStop = False
        Me.txtFhyo2_3Kingaku19C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku19C.Value = Nothing
        '
        'txtFhyo2_3Kingaku18C
        '
        Me.txtFhyo2_3Kingaku18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku18C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku18C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku18C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku18C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku18C.Location = New System.Drawing.Point(314, 748)
        Me.txtFhyo2_3Kingaku18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku18C.Name = "txtFhyo2_3Kingaku18C"
        Me.txtFhyo2_3Kingaku18C.ReadOnly = True
        Me.txtFhyo2_3Kingaku18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku18C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku18C.TabIndex = 48
        Me.txtFhyo2_3Kingaku18C.TabStop = False
        Me.txtFhyo2_3Kingaku18C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku18C.Value = Nothing
        '
        'txtFhyo2_3Kingaku17C
        '
        Me.txtFhyo2_3Kingaku17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku17C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku17C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku17C.Location = New System.Drawing.Point(314, 707)
        Me.txtFhyo2_3Kingaku17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku17C.Name = "txtFhyo2_3Kingaku17C"
        Me.txtFhyo2_3Kingaku17C.ReadOnly = True
        Me.txtFhyo2_3Kingaku17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku17C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku17C.TabIndex = 44
        Me.txtFhyo2_3Kingaku17C.TabStop = False
        Me.txtFhyo2_3Kingaku17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku17C.Value = Nothing
        '
        'txtFhyo2_3Kingaku16C
        '
        Me.txtFhyo2_3Kingaku16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku16C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku16C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku16C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku16C.Location = New System.Drawing.Point(314, 666)
        Me.txtFhyo2_3Kingaku16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku16C.Name = "txtFhyo2_3Kingaku16C"
        Me.txtFhyo2_3Kingaku16C.ReadOnly = True
        Me.txtFhyo2_3Kingaku16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku16C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku16C.TabIndex = 40
        Me.txtFhyo2_3Kingaku16C.TabStop = False
        Me.txtFhyo2_3Kingaku16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku16C.Value = Nothing
        '
        'txtFhyo2_3Kingaku15C
        '
        Me.txtFhyo2_3Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku15C.Location = New System.Drawing.Point(314, 625)
        Me.txtFhyo2_3Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku15C.Name = "txtFhyo2_3Kingaku15C"
        Me.txtFhyo2_3Kingaku15C.ReadOnly = True
        Me.txtFhyo2_3Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku15C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku15C.TabIndex = 36
        Me.txtFhyo2_3Kingaku15C.TabStop = False
        Me.txtFhyo2_3Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku15C.Value = Nothing
        '
        'txtFhyo2_3Kingaku14C
        '
        Me.txtFhyo2_3Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku14C.Location = New System.Drawing.Point(314, 584)
        Me.txtFhyo2_3Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku14C.Name = "txtFhyo2_3Kingaku14C"
        Me.txtFhyo2_3Kingaku14C.ReadOnly = True
        Me.txtFhyo2_3Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku14C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14C.TabIndex = 32
        Me.txtFhyo2_3Kingaku14C.TabStop = False
        Me.txtFhyo2_3Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku14C.Value = Nothing
        '
        'txtFhyo2_3Kingaku13C
        '
        Me.txtFhyo2_3Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku13C.Location = New System.Drawing.Point(314, 543)
        Me.txtFhyo2_3Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku13C.Name = "txtFhyo2_3Kingaku13C"
        Me.txtFhyo2_3Kingaku13C.ReadOnly = True
        Me.txtFhyo2_3Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku13C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13C.TabIndex = 28
        Me.txtFhyo2_3Kingaku13C.TabStop = False
        Me.txtFhyo2_3Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku13C.Value = Nothing
        '
        'txtFhyo2_3Kingaku10C
        '
        Me.txtFhyo2_3Kingaku10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku10C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10C.Location = New System.Drawing.Point(314, 420)
        Me.txtFhyo2_3Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku10C.Name = "txtFhyo2_3Kingaku10C"
        Me.txtFhyo2_3Kingaku10C.ReadOnly = True
        Me.txtFhyo2_3Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku10C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10C.TabIndex = 18
        Me.txtFhyo2_3Kingaku10C.TabStop = False
        Me.txtFhyo2_3Kingaku10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku10C.Value = Nothing
        '
        'txtFhyo2_3Kingaku9C
        '
        Me.txtFhyo2_3Kingaku9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9C.Location = New System.Drawing.Point(314, 379)
        Me.txtFhyo2_3Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku9C.Name = "txtFhyo2_3Kingaku9C"
        Me.txtFhyo2_3Kingaku9C.ReadOnly = True
        Me.txtFhyo2_3Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku9C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9C.TabIndex = 14
        Me.txtFhyo2_3Kingaku9C.TabStop = False
        Me.txtFhyo2_3Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku9C.Value = Nothing
        '
        'txtFhyo2_3Kingaku7C
        '
        Me.txtFhyo2_3Kingaku7C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku7C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku7C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku7C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku7C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku7C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku7C.Location = New System.Drawing.Point(314, 297)
        Me.txtFhyo2_3Kingaku7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku7C.Name = "txtFhyo2_3Kingaku7C"
        Me.txtFhyo2_3Kingaku7C.ReadOnly = True
        Me.txtFhyo2_3Kingaku7C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku7C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku7C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku7C.TabIndex = 9
        Me.txtFhyo2_3Kingaku7C.TabStop = False
        Me.txtFhyo2_3Kingaku7C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku7C.Value = Nothing
        '
        'txtFhyo2_3Kingaku6C
        '
        Me.txtFhyo2_3Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku6C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku6C.Location = New System.Drawing.Point(314, 256)
        Me.txtFhyo2_3Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku6C.Name = "txtFhyo2_3Kingaku6C"
        Me.txtFhyo2_3Kingaku6C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku6C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku6C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku6C.TabIndex = 8
        Me.txtFhyo2_3Kingaku6C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku6C.Value = Nothing
        '
        'txtFhyo2_3Kingaku5C
        '
        Me.txtFhyo2_3Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku5C.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo2_3Kingaku5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku5C.Location = New System.Drawing.Point(314, 215)
        Me.txtFhyo2_3Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku5C.Name = "txtFhyo2_3Kingaku5C"
        Me.txtFhyo2_3Kingaku5C.ReadOnly = True
        Me.txtFhyo2_3Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku5C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku5C.TabIndex = 7

    End Sub

End Class
