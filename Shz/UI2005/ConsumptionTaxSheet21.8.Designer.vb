Partial Public Class frmShz10PerFuhyo21
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtFhyo2_1Kingaku9F
        '
        Me.txtFhyo2_1Kingaku9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku9F.Name = "txtFhyo2_1Kingaku9F"
        Me.txtFhyo2_1Kingaku9F.ReadOnly = True
        Me.txtFhyo2_1Kingaku9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku9F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku9F.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9F.TabIndex = 14
        Me.txtFhyo2_1Kingaku9F.TabStop = False
        Me.txtFhyo2_1Kingaku9F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku9F.Value = Nothing
        '
        'txtFhyo2_1Kingaku7F
        '
        Me.txtFhyo2_1Kingaku7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku7F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku7F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku7F.Location = New System.Drawing.Point(432, 297)
        Me.txtFhyo2_1Kingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku7F.Name = "txtFhyo2_1Kingaku7F"
        Me.txtFhyo2_1Kingaku7F.ReadOnly = True
        Me.txtFhyo2_1Kingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku7F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku7F.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku7F.TabIndex = 9
        Me.txtFhyo2_1Kingaku7F.TabStop = False
        Me.txtFhyo2_1Kingaku7F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku7F.Value = Nothing
        '
        'txtFhyo2_1Kingaku6F
        '
        Me.txtFhyo2_1Kingaku6F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku6F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku6F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku6F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku6F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku6F.Location = New System.Drawing.Point(432, 256)
        Me.txtFhyo2_1Kingaku6F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku6F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku6F.Name = "txtFhyo2_1Kingaku6F"
        Me.txtFhyo2_1Kingaku6F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku6F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku6F.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku6F.TabIndex = 8
        Me.txtFhyo2_1Kingaku6F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku6F.Value = Nothing
        '
        'txtFhyo2_1Kingaku5F
        '
        Me.txtFhyo2_1Kingaku5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku5F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku5F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku5F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku5F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku5F.Location = New System.Drawing.Point(432, 215)
        Me.txtFhyo2_1Kingaku5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku5F.Name = "txtFhyo2_1Kingaku5F"
        Me.txtFhyo2_1Kingaku5F.ReadOnly = True
        Me.txtFhyo2_1Kingaku5F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku5F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku5F.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku5F.TabIndex = 7
        Me.txtFhyo2_1Kingaku5F.TabStop = False
        Me.txtFhyo2_1Kingaku5F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku5F.Value = Nothing
        '
        'txtFhyo2_1Kingaku4F
        '
        Me.txtFhyo2_1Kingaku4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku4F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku4F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku4F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku4F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku4F.Location = New System.Drawing.Point(432, 174)
        Me.txtFhyo2_1Kingaku4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku4F.Name = "txtFhyo2_1Kingaku4F"
        Me.txtFhyo2_1Kingaku4F.ReadOnly = True
        Me.txtFhyo2_1Kingaku4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku4F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku4F.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku4F.TabIndex = 6
        Me.txtFhyo2_1Kingaku4F.TabStop = False
        Me.txtFhyo2_1Kingaku4F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku4F.Value = Nothing
        '
        'txtFhyo2_1Kingaku3F
        '
        Me.txtFhyo2_1Kingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku3F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku3F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku3F.Location = New System.Drawing.Point(432, 133)
        Me.txtFhyo2_1Kingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku3F.Name = "txtFhyo2_1Kingaku3F"
        Me.txtFhyo2_1Kingaku3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku3F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku3F.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku3F.TabIndex = 5
        Me.txtFhyo2_1Kingaku3F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku3F.Value = Nothing
        '
        'txtFhyo2_1Kingaku2F
        '
        Me.txtFhyo2_1Kingaku2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku2F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku2F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku2F.Location = New System.Drawing.Point(432, 92)
        Me.txtFhyo2_1Kingaku2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku2F.Name = "txtFhyo2_1Kingaku2F"
        Me.txtFhyo2_1Kingaku2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku2F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku2F.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku2F.TabIndex = 4
        Me.txtFhyo2_1Kingaku2F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku2F.Value = Nothing
        '
        'txtFhyo2_1Kingaku25E
        '
        Me.txtFhyo2_1Kingaku25E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku25E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku25E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku25E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku25E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku25E.Location = New System.Drawing.Point(289, 1035)
        Me.txtFhyo2_1Kingaku25E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku25E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku25E.Name = "txtFhyo2_1Kingaku25E"
        Me.txtFhyo2_1Kingaku25E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku25E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku25E.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25E.TabIndex = 75
        Me.txtFhyo2_1Kingaku25E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku25E.Value = Nothing
        '
        'txtFhyo2_1Kingaku24E
        '
        Me.txtFhyo2_1Kingaku24E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku24E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku24E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku24E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku24E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku24E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku24E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku24E.Location = New System.Drawing.Point(289, 994)
        Me.txtFhyo2_1Kingaku24E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku24E.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku24E.Name = "txtFhyo2_1Kingaku24E"
        Me.txtFhyo2_1Kingaku24E.ReadOnly = True
        Me.txtFhyo2_1Kingaku24E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku24E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku24E.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku24E.TabIndex = 71
        Me.txtFhyo2_1Kingaku24E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku24E.Value = Nothing
        '
        'txtFhyo2_1Kingaku23E
        '
        Me.txtFhyo2_1Kingaku23E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku23E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku23E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku23E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku23E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku23E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku23E.Location = New System.Drawing.Point(289, 953)
        Me.txtFhyo2_1Kingaku23E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku23E.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku23E.Name = "txtFhyo2_1Kingaku23E"
        Me.txtFhyo2_1Kingaku23E.ReadOnly = True
        Me.txtFhyo2_1Kingaku23E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku23E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku23E.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23E.TabIndex = 67
        Me.txtFhyo2_1Kingaku23E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku23E.Value = Nothing
        '
        'txtFhyo2_1Kingaku22E
        '
        Me.txtFhyo2_1Kingaku22E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku22E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku22E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku22E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku22E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku22E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku22E.Location = New System.Drawing.Point(289, 912)
        Me.txtFhyo2_1Kingaku22E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku22E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku22E.Name = "txtFhyo2_1Kingaku22E"
        Me.txtFhyo2_1Kingaku22E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku22E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku22E.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku22E.TabIndex = 63
        Me.txtFhyo2_1Kingaku22E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku22E.Value = Nothing
        '
        'txtFhyo2_1Kingaku21E
        '
        Me.txtFhyo2_1Kingaku21E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku21E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku21E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku21E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku21E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku21E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku21E.Location = New System.Drawing.Point(289, 871)
        Me.txtFhyo2_1Kingaku21E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku21E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku21E.Name = "txtFhyo2_1Kingaku21E"
        Me.txtFhyo2_1Kingaku21E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku21E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku21E.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku21E.TabIndex = 59
        Me.txtFhyo2_1Kingaku21E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku21E.Value = Nothing
        '
        'txtFhyo2_1Kingaku20E
        '
        Me.txtFhyo2_1Kingaku20E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku20E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku20E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku20E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku20E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku20E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku20E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku20E.Location = New System.Drawing.Point(289, 830)
        Me.txtFhyo2_1Kingaku20E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku20E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku20E.Name = "txtFhyo2_1Kingaku20E"
        Me.txtFhyo2_1Kingaku20E.ReadOnly = True
        Me.txtFhyo2_1Kingaku20E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku20E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku20E.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku20E.TabIndex = 55
        Me.txtFhyo2_1Kingaku20E.TabStop = False
        Me.txtFhyo2_1Kingaku20E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku20E.Value = Nothing
        '
        'txtFhyo2_1Kingaku19E
        '
        Me.txtFhyo2_1Kingaku19E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku19E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku19E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku19E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku19E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku19E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku19E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku19E.Location = New System.Drawing.Point(289, 789)
        Me.txtFhyo2_1Kingaku19E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku19E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku19E.Name = "txtFhyo2_1Kingaku19E"
        Me.txtFhyo2_1Kingaku19E.ReadOnly = True
        Me.txtFhyo2_1Kingaku19E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku19E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku19E.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku19E.TabIndex = 51
        Me.txtFhyo2_1Kingaku19E.TabStop = False
        Me.txtFhyo2_1Kingaku19E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku19E.Value = Nothing
        '
        'txtFhyo2_1Kingaku18E
        '
        Me.txtFhyo2_1Kingaku18E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku18E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku18E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku18E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku18E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku18E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku18E.Location = New System.Drawing.Point(289, 748)
        Me.txtFhyo2_1Kingaku18E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku18E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku18E.Name = "txtFhyo2_1Kingaku18E"

    End Sub

End Class
