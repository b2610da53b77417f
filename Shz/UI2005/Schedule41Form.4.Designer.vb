Partial Class frmShz10PerFuhyo41
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtFhyo4_1Kingaku9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku9F.Name = "txtFhyo4_1Kingaku9F"
        Me.txtFhyo4_1Kingaku9F.ReadOnly = True
        Me.txtFhyo4_1Kingaku9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku9F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku9F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9F.TabIndex = 39
        Me.txtFhyo4_1Kingaku9F.TabStop = False
        Me.txtFhyo4_1Kingaku9F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku9F.Value = Nothing
        '
        'txtFhyo4_1Kingaku9E
        '
        Me.txtFhyo4_1Kingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku9E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9E.Location = New System.Drawing.Point(503, 398)
        Me.txtFhyo4_1Kingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku9E.Name = "txtFhyo4_1Kingaku9E"
        Me.txtFhyo4_1Kingaku9E.ReadOnly = True
        Me.txtFhyo4_1Kingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku9E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9E.TabIndex = 38
        Me.txtFhyo4_1Kingaku9E.TabStop = False
        Me.txtFhyo4_1Kingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku9E.Value = Nothing
        '
        'txtFhyo4_1Kingaku9D
        '
        Me.txtFhyo4_1Kingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9D.Location = New System.Drawing.Point(342, 398)
        Me.txtFhyo4_1Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku9D.Name = "txtFhyo4_1Kingaku9D"
        Me.txtFhyo4_1Kingaku9D.ReadOnly = True
        Me.txtFhyo4_1Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku9D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9D.TabIndex = 37
        Me.txtFhyo4_1Kingaku9D.TabStop = False
        Me.txtFhyo4_1Kingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku9D.Value = Nothing
        '
        'txtFhyo4_1Kingaku9X
        '
        Me.txtFhyo4_1Kingaku9X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku9X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku9X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku9X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9X.Location = New System.Drawing.Point(181, 398)
        Me.txtFhyo4_1Kingaku9X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku9X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku9X.Name = "txtFhyo4_1Kingaku9X"
        Me.txtFhyo4_1Kingaku9X.ReadOnly = True
        Me.txtFhyo4_1Kingaku9X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku9X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku9X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9X.TabIndex = 36
        Me.txtFhyo4_1Kingaku9X.TabStop = False
        Me.txtFhyo4_1Kingaku9X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku9X.Value = Nothing
        '
        'txtFhyo4_1Kingaku8F
        '
        Me.txtFhyo4_1Kingaku8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku8F.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku8F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku8F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8F.Location = New System.Drawing.Point(664, 356)
        Me.txtFhyo4_1Kingaku8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku8F.Name = "txtFhyo4_1Kingaku8F"
        Me.txtFhyo4_1Kingaku8F.ReadOnly = True
        Me.txtFhyo4_1Kingaku8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku8F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8F.TabIndex = 35
        Me.txtFhyo4_1Kingaku8F.TabStop = False
        Me.txtFhyo4_1Kingaku8F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku8F.Value = Nothing
        '
        'txtFhyo4_1Kingaku8E
        '
        Me.txtFhyo4_1Kingaku8E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku8E.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku8E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku8E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8E.Location = New System.Drawing.Point(503, 356)
        Me.txtFhyo4_1Kingaku8E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku8E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku8E.Name = "txtFhyo4_1Kingaku8E"
        Me.txtFhyo4_1Kingaku8E.ReadOnly = True
        Me.txtFhyo4_1Kingaku8E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku8E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku8E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8E.TabIndex = 34
        Me.txtFhyo4_1Kingaku8E.TabStop = False
        Me.txtFhyo4_1Kingaku8E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku8E.Value = Nothing
        '
        'txtFhyo4_1Kingaku8D
        '
        Me.txtFhyo4_1Kingaku8D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku8D.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku8D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8D.Location = New System.Drawing.Point(342, 356)
        Me.txtFhyo4_1Kingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku8D.Name = "txtFhyo4_1Kingaku8D"
        Me.txtFhyo4_1Kingaku8D.ReadOnly = True
        Me.txtFhyo4_1Kingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku8D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8D.TabIndex = 33
        Me.txtFhyo4_1Kingaku8D.TabStop = False
        Me.txtFhyo4_1Kingaku8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku8D.Value = Nothing
        '
        'txtFhyo4_1Kingaku8X
        '
        Me.txtFhyo4_1Kingaku8X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku8X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku8X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku8X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku8X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku8X.Location = New System.Drawing.Point(181, 356)
        Me.txtFhyo4_1Kingaku8X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku8X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku8X.Name = "txtFhyo4_1Kingaku8X"
        Me.txtFhyo4_1Kingaku8X.ReadOnly = True
        Me.txtFhyo4_1Kingaku8X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku8X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku8X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku8X.TabIndex = 32
        Me.txtFhyo4_1Kingaku8X.TabStop = False
        Me.txtFhyo4_1Kingaku8X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku8X.Value = Nothing
        '
        'txtFhyo4_1Kingaku7F
        '
        Me.txtFhyo4_1Kingaku7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku7F.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku7F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7F.Location = New System.Drawing.Point(664, 316)
        Me.txtFhyo4_1Kingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku7F.Name = "txtFhyo4_1Kingaku7F"
        Me.txtFhyo4_1Kingaku7F.ReadOnly = True
        Me.txtFhyo4_1Kingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku7F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7F.TabIndex = 31
        Me.txtFhyo4_1Kingaku7F.TabStop = False
        Me.txtFhyo4_1Kingaku7F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku7F.Value = Nothing
        '
        'txtFhyo4_1Kingaku7E
        '
        Me.txtFhyo4_1Kingaku7E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku7E.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku7E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku7E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7E.Location = New System.Drawing.Point(503, 316)
        Me.txtFhyo4_1Kingaku7E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku7E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku7E.Name = "txtFhyo4_1Kingaku7E"
        Me.txtFhyo4_1Kingaku7E.ReadOnly = True
        Me.txtFhyo4_1Kingaku7E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku7E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku7E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7E.TabIndex = 30
        Me.txtFhyo4_1Kingaku7E.TabStop = False
        Me.txtFhyo4_1Kingaku7E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku7E.Value = Nothing
        '
        'txtFhyo4_1Kingaku7D
        '
        Me.txtFhyo4_1Kingaku7D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku7D.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku7D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7D.Location = New System.Drawing.Point(342, 316)
        Me.txtFhyo4_1Kingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku7D.Name = "txtFhyo4_1Kingaku7D"
        Me.txtFhyo4_1Kingaku7D.ReadOnly = True
        Me.txtFhyo4_1Kingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku7D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7D.TabIndex = 29
        Me.txtFhyo4_1Kingaku7D.TabStop = False
        Me.txtFhyo4_1Kingaku7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku7D.Value = Nothing
        '
        'txtFhyo4_1Kingaku7X
        '
        Me.txtFhyo4_1Kingaku7X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku7X.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku7X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku7X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku7X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku7X.Location = New System.Drawing.Point(181, 316)
        Me.txtFhyo4_1Kingaku7X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku7X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku7X.Name = "txtFhyo4_1Kingaku7X"
        Me.txtFhyo4_1Kingaku7X.ReadOnly = True
        Me.txtFhyo4_1Kingaku7X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku7X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku7X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku7X.TabIndex = 28
        Me.txtFhyo4_1Kingaku7X.TabStop = False
        Me.txtFhyo4_1Kingaku7X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku7X.Value = Nothing
        '
        'txtFhyo4_1Kingaku6F
        '
        Me.txtFhyo4_1Kingaku6F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku6F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku6F.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku6F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku6F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku6F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku6F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku6F.Location = New System.Drawing.Point(664, 274)
        Me.txtFhyo4_1Kingaku6F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku6F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku6F.Name = "txtFhyo4_1Kingaku6F"
        Me.txtFhyo4_1Kingaku6F.ReadOnly = True
        Me.txtFhyo4_1Kingaku6F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku6F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku6F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6F.TabIndex = 27
        Me.txtFhyo4_1Kingaku6F.TabStop = False
        Me.txtFhyo4_1Kingaku6F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku6F.Value = Nothing
        '
        'txtFhyo4_1Kingaku6E
        '
        Me.txtFhyo4_1Kingaku6E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku6E.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroMinimum
        Me.txtFhyo4_1Kingaku6E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_1Kingaku6E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku6E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_1Kingaku6E.Location = New System.Drawing.Point(503, 274)
        Me.txtFhyo4_1Kingaku6E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku6E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku6E.Name = "txtFhyo4_1Kingaku6E"
        Me.txtFhyo4_1Kingaku6E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku6E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku6E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6E.TabIndex = 26
        Me.txtFhyo4_1Kingaku6E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku6E.Value = Nothing
    End Sub

End Class
