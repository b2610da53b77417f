Partial Public Class frmShzVR051Fuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'txtFhyo2_2Kingaku19C
        '
        Me.txtFhyo2_2Kingaku19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku19C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku19C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19C.TabIndex = 43
        Me.txtFhyo2_2Kingaku19C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku19C.Value = Nothing
        '
        'txtFhyo2_2Kingaku18C
        '
        Me.txtFhyo2_2Kingaku18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku18C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku18C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku18C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku18C.Location = New System.Drawing.Point(289, 748)
        Me.txtFhyo2_2Kingaku18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku18C.Name = "txtFhyo2_2Kingaku18C"
        Me.txtFhyo2_2Kingaku18C.ReadOnly = True
        Me.txtFhyo2_2Kingaku18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku18C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18C.TabIndex = 39
        Me.txtFhyo2_2Kingaku18C.TabStop = False
        Me.txtFhyo2_2Kingaku18C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku18C.Value = Nothing
        '
        'txtFhyo2_2Kingaku17C
        '
        Me.txtFhyo2_2Kingaku17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku17C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku17C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku17C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku17C.Location = New System.Drawing.Point(289, 707)
        Me.txtFhyo2_2Kingaku17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku17C.Name = "txtFhyo2_2Kingaku17C"
        Me.txtFhyo2_2Kingaku17C.ReadOnly = True
        Me.txtFhyo2_2Kingaku17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku17C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17C.TabIndex = 35
        Me.txtFhyo2_2Kingaku17C.TabStop = False
        Me.txtFhyo2_2Kingaku17C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku17C.Value = Nothing
        '
        'txtFhyo2_2Kingaku16C
        '
        Me.txtFhyo2_2Kingaku16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku16C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku16C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku16C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku16C.Location = New System.Drawing.Point(289, 666)
        Me.txtFhyo2_2Kingaku16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku16C.Name = "txtFhyo2_2Kingaku16C"
        Me.txtFhyo2_2Kingaku16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku16C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16C.TabIndex = 31
        Me.txtFhyo2_2Kingaku16C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku16C.Value = Nothing
        '
        'txtFhyo2_2Kingaku15C
        '
        Me.txtFhyo2_2Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku15C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku15C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku15C.Location = New System.Drawing.Point(289, 625)
        Me.txtFhyo2_2Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku15C.Name = "txtFhyo2_2Kingaku15C"
        Me.txtFhyo2_2Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku15C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15C.TabIndex = 27
        Me.txtFhyo2_2Kingaku15C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku15C.Value = Nothing
        '
        'txtFhyo2_2Kingaku10C
        '
        Me.txtFhyo2_2Kingaku10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku10C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku10C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku10C.Location = New System.Drawing.Point(289, 420)
        Me.txtFhyo2_2Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku10C.Name = "txtFhyo2_2Kingaku10C"
        Me.txtFhyo2_2Kingaku10C.ReadOnly = True
        Me.txtFhyo2_2Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku10C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10C.TabIndex = 13
        Me.txtFhyo2_2Kingaku10C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku10C.Value = Nothing
        '
        'txtFhyo2_2Kingaku28B
        '
        Me.txtFhyo2_2Kingaku28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku28B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku28B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku28B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku28B.Location = New System.Drawing.Point(146, 1158)
        Me.txtFhyo2_2Kingaku28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku28B.Name = "txtFhyo2_2Kingaku28B"
        Me.txtFhyo2_2Kingaku28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku28B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku28B.TabIndex = 78
        Me.txtFhyo2_2Kingaku28B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku28B.Value = Nothing
        '
        'txtFhyo2_2Kingaku27B
        '
        Me.txtFhyo2_2Kingaku27B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku27B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku27B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku27B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku27B.Location = New System.Drawing.Point(146, 1117)
        Me.txtFhyo2_2Kingaku27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku27B.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku27B.Name = "txtFhyo2_2Kingaku27B"
        Me.txtFhyo2_2Kingaku27B.ReadOnly = True
        Me.txtFhyo2_2Kingaku27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku27B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku27B.TabIndex = 74
        Me.txtFhyo2_2Kingaku27B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku27B.Value = Nothing
        '
        'txtFhyo2_2Kingaku26B
        '
        Me.txtFhyo2_2Kingaku26B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku26B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku26B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku26B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku26B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku26B.Location = New System.Drawing.Point(146, 1076)
        Me.txtFhyo2_2Kingaku26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku26B.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku26B.Name = "txtFhyo2_2Kingaku26B"
        Me.txtFhyo2_2Kingaku26B.ReadOnly = True
        Me.txtFhyo2_2Kingaku26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku26B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku26B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku26B.TabIndex = 70
        Me.txtFhyo2_2Kingaku26B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku26B.Value = Nothing
        '
        'txtFhyo2_2Kingaku24B
        '
        Me.txtFhyo2_2Kingaku24B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku24B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku24B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku24B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku24B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku24B.Location = New System.Drawing.Point(146, 994)
        Me.txtFhyo2_2Kingaku24B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku24B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku24B.Name = "txtFhyo2_2Kingaku24B"
        Me.txtFhyo2_2Kingaku24B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku24B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku24B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24B.TabIndex = 62
        Me.txtFhyo2_2Kingaku24B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku24B.Value = Nothing
        '
        'txtFhyo2_2Kingaku23B
        '
        Me.txtFhyo2_2Kingaku23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku23B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku23B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku23B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku23B.Location = New System.Drawing.Point(146, 953)
        Me.txtFhyo2_2Kingaku23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku23B.Name = "txtFhyo2_2Kingaku23B"
        Me.txtFhyo2_2Kingaku23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku23B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23B.TabIndex = 58
        Me.txtFhyo2_2Kingaku23B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku23B.Value = Nothing
        '
        'txtFhyo2_2Kingaku22B
        '
        Me.txtFhyo2_2Kingaku22B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku22B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku22B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku22B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku22B.Location = New System.Drawing.Point(146, 912)
        Me.txtFhyo2_2Kingaku22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku22B.Name = "txtFhyo2_2Kingaku22B"
        Me.txtFhyo2_2Kingaku22B.ReadOnly = True
        Me.txtFhyo2_2Kingaku22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku22B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22B.TabIndex = 54
        Me.txtFhyo2_2Kingaku22B.TabStop = False
        Me.txtFhyo2_2Kingaku22B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku22B.Value = Nothing
        '
        'txtFhyo2_2Kingaku21B
        '
        Me.txtFhyo2_2Kingaku21B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku21B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku21B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku21B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku21B.Location = New System.Drawing.Point(146, 871)
        Me.txtFhyo2_2Kingaku21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku21B.Name = "txtFhyo2_2Kingaku21B"
        Me.txtFhyo2_2Kingaku21B.ReadOnly = True
        Me.txtFhyo2_2Kingaku21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku21B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21B.TabIndex = 50
        Me.txtFhyo2_2Kingaku21B.TabStop = False
        Me.txtFhyo2_2Kingaku21B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku21B.Value = Nothing
        '
        'txtFhyo2_2Kingaku20B
        '
        Me.txtFhyo2_2Kingaku20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku20B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku20B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku20B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku20B.Location = New System.Drawing.Point(146, 830)
        Me.txtFhyo2_2Kingaku20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku20B.Name = "txtFhyo2_2Kingaku20B"
        Me.txtFhyo2_2Kingaku20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku20B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20B.TabIndex = 46
        Me.txtFhyo2_2Kingaku20B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_2Kingaku20B.Value = Nothing
        '
        'txtFhyo2_2Kingaku19B
        '
        Me.txtFhyo2_2Kingaku19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku19B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_2Kingaku19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku19B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku19B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_2Kingaku19B.Location = New System.Drawing.Point(146, 789)
        Me.txtFhyo2_2Kingaku19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku19B.Name = "txtFhyo2_2Kingaku19B"
        Me.txtFhyo2_2Kingaku19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku19B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku19B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19B.TabIndex = 42
    End Sub

End Class
