Partial Public Class frmShz8PerFuhyo1
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtFhyo1Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3C.Location = New System.Drawing.Point(503, 90)
        Me.txtFhyo1Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku3C.Name = "txtFhyo1Kingaku3C"
        Me.txtFhyo1Kingaku3C.ReadOnly = True
        Me.txtFhyo1Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3C.TabIndex = 11
        Me.txtFhyo1Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku3C.Value = Nothing
        '
        'txtFhyo1Kingaku3B
        '
        Me.txtFhyo1Kingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3B.Location = New System.Drawing.Point(342, 90)
        Me.txtFhyo1Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku3B.Name = "txtFhyo1Kingaku3B"
        Me.txtFhyo1Kingaku3B.ReadOnly = True
        Me.txtFhyo1Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3B.TabIndex = 10
        Me.txtFhyo1Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku3B.Value = Nothing
        '
        'txtFhyo1Kingaku3A
        '
        Me.txtFhyo1Kingaku3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku3A.Location = New System.Drawing.Point(181, 90)
        Me.txtFhyo1Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku3A.Name = "txtFhyo1Kingaku3A"
        Me.txtFhyo1Kingaku3A.ReadOnly = True
        Me.txtFhyo1Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku3A.TabIndex = 9
        Me.txtFhyo1Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku3A.Value = Nothing
        '
        'txtFhyo1Kingaku2D
        '
        Me.txtFhyo1Kingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku2D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2D.Location = New System.Drawing.Point(664, 49)
        Me.txtFhyo1Kingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2D.Name = "txtFhyo1Kingaku2D"
        Me.txtFhyo1Kingaku2D.ReadOnly = True
        Me.txtFhyo1Kingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2D.TabIndex = 8
        Me.txtFhyo1Kingaku2D.TabStop = False
        Me.txtFhyo1Kingaku2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku2D.Value = Nothing
        '
        'txtFhyo1Kingaku2C
        '
        Me.txtFhyo1Kingaku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2C.Location = New System.Drawing.Point(503, 49)
        Me.txtFhyo1Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2C.Name = "txtFhyo1Kingaku2C"
        Me.txtFhyo1Kingaku2C.ReadOnly = True
        Me.txtFhyo1Kingaku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2C.TabIndex = 7
        Me.txtFhyo1Kingaku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku2C.Value = Nothing
        '
        'txtFhyo1Kingaku2B
        '
        Me.txtFhyo1Kingaku2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2B.Location = New System.Drawing.Point(342, 49)
        Me.txtFhyo1Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2B.Name = "txtFhyo1Kingaku2B"
        Me.txtFhyo1Kingaku2B.ReadOnly = True
        Me.txtFhyo1Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2B.TabIndex = 6
        Me.txtFhyo1Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku2B.Value = Nothing
        '
        'txtFhyo1Kingaku2A
        '
        Me.txtFhyo1Kingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2A.Location = New System.Drawing.Point(181, 49)
        Me.txtFhyo1Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2A.Name = "txtFhyo1Kingaku2A"
        Me.txtFhyo1Kingaku2A.ReadOnly = True
        Me.txtFhyo1Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2A.TabIndex = 5
        Me.txtFhyo1Kingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku2A.Value = Nothing
        '
        'txtFhyo1Kingaku1D
        '
        Me.txtFhyo1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo1Kingaku1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1D.Location = New System.Drawing.Point(664, 16)
        Me.txtFhyo1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1D.Name = "txtFhyo1Kingaku1D"
        Me.txtFhyo1Kingaku1D.ReadOnly = True
        Me.txtFhyo1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku1D.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1D.TabIndex = 4
        Me.txtFhyo1Kingaku1D.TabStop = False
        Me.txtFhyo1Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1Kingaku1D.Value = Nothing
        '
        'lblFhyo1Kingaku163
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku163.Appearance = Appearance1
        Me.lblFhyo1Kingaku163.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku163.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku163.Location = New System.Drawing.Point(158, 616)
        Me.lblFhyo1Kingaku163.Name = "lblFhyo1Kingaku163"
        Me.lblFhyo1Kingaku163.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku163.TabIndex = 130
        Me.lblFhyo1Kingaku163.Text = "⑯"
        '
        'lblFhyo1Kingaku162
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku162.Appearance = Appearance2
        Me.lblFhyo1Kingaku162.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku162.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku162.JustifyFull = True
        Me.lblFhyo1Kingaku162.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku162.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku162.Location = New System.Drawing.Point(2, 636)
        Me.lblFhyo1Kingaku162.Name = "lblFhyo1Kingaku162"
        Me.lblFhyo1Kingaku162.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku162.TabIndex = 129
        Me.lblFhyo1Kingaku162.Text = "（⑮－⑭）"
        '
        'lblFhyo1Kingaku161
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku161.Appearance = Appearance4
        Me.lblFhyo1Kingaku161.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku161.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku161.JustifyFull = True
        Me.lblFhyo1Kingaku161.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku161.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku161.Location = New System.Drawing.Point(2, 616)
        Me.lblFhyo1Kingaku161.Name = "lblFhyo1Kingaku161"
        Me.lblFhyo1Kingaku161.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku161.TabIndex = 128
        Me.lblFhyo1Kingaku161.Text = "合計差引譲渡割額"
        '
        'lblFhyo1Kingaku152
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku152.Appearance = Appearance5
        Me.lblFhyo1Kingaku152.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku152.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku152.Location = New System.Drawing.Point(158, 575)
        Me.lblFhyo1Kingaku152.Name = "lblFhyo1Kingaku152"
        Me.lblFhyo1Kingaku152.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku152.TabIndex = 127
        Me.lblFhyo1Kingaku152.Text = "⑮"
        '
        'lblFhyo1Kingaku142
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku142.Appearance = Appearance6
        Me.lblFhyo1Kingaku142.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku142.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku142.Location = New System.Drawing.Point(158, 534)
        Me.lblFhyo1Kingaku142.Name = "lblFhyo1Kingaku142"
        Me.lblFhyo1Kingaku142.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku142.TabIndex = 126
        Me.lblFhyo1Kingaku142.Text = "⑭"
        '
        'lblFhyo1Kingaku151
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku151.Appearance = Appearance9
        Me.lblFhyo1Kingaku151.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku151.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku151.JustifyFull = True
        Me.lblFhyo1Kingaku151.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku151.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku151.Location = New System.Drawing.Point(48, 575)
        Me.lblFhyo1Kingaku151.Name = "lblFhyo1Kingaku151"
        Me.lblFhyo1Kingaku151.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1Kingaku151.TabIndex = 125
        Me.lblFhyo1Kingaku151.Text = "納税額"
        '
        'lblFhyo1Kingaku141
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku141.Appearance = Appearance10
        Me.lblFhyo1Kingaku141.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku141.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku141.JustifyFull = True
        Me.lblFhyo1Kingaku141.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku141.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku141.Location = New System.Drawing.Point(48, 534)
        Me.lblFhyo1Kingaku141.Name = "lblFhyo1Kingaku141"
        Me.lblFhyo1Kingaku141.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1Kingaku141.TabIndex = 124
        Me.lblFhyo1Kingaku141.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 534)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(18, 80)
        Me.lblJotoWarigaku.TabIndex = 123
        Me.lblJotoWarigaku.TabStop = False
        Me.lblJotoWarigaku.Text = "譲渡割額"
        Me.lblJotoWarigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 615)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine28.TabIndex = 122
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 574)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 534)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo1Kingaku134
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku134.Appearance = Appearance7
        Me.lblFhyo1Kingaku134.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku134.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku134.Location = New System.Drawing.Point(158, 493)
        Me.lblFhyo1Kingaku134.Name = "lblFhyo1Kingaku134"
        Me.lblFhyo1Kingaku134.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku134.TabIndex = 119
        Me.lblFhyo1Kingaku134.Text = "⑬"
        '
        'lblFhyo1Kingaku133
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku133.Appearance = Appearance8
        Me.lblFhyo1Kingaku133.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku133.JustifyFull = True
        Me.lblFhyo1Kingaku133.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku133.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku133.Location = New System.Drawing.Point(2, 520)
        Me.lblFhyo1Kingaku133.Name = "lblFhyo1Kingaku133"
        Me.lblFhyo1Kingaku133.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1Kingaku133.TabIndex = 118
        Me.lblFhyo1Kingaku133.Text = "（⑫－⑪）"
        '
        'lblFhyo1Kingaku132
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku132.Appearance = Appearance11
        Me.lblFhyo1Kingaku132.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku132.JustifyFull = True
        Me.lblFhyo1Kingaku132.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku132.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku132.Location = New System.Drawing.Point(2, 507)
        Me.lblFhyo1Kingaku132.Name = "lblFhyo1Kingaku132"
        Me.lblFhyo1Kingaku132.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1Kingaku132.TabIndex = 117
        Me.lblFhyo1Kingaku132.Text = "課税標準となる消費税額"
        '
        'lblFhyo1Kingaku131
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku131.Appearance = Appearance13
        Me.lblFhyo1Kingaku131.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku131.JustifyFull = True
        Me.lblFhyo1Kingaku131.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku131.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku131.Location = New System.Drawing.Point(2, 494)
        Me.lblFhyo1Kingaku131.Name = "lblFhyo1Kingaku131"
        Me.lblFhyo1Kingaku131.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1Kingaku131.TabIndex = 116
        Me.lblFhyo1Kingaku131.Text = "合計差引地方消費税の"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 533)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine25.TabIndex = 115
        Me.JalnorexLine25.TabStop = False
        '
        'lblFhyo1Kingaku122
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku122.Appearance = Appearance14
        Me.lblFhyo1Kingaku122.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku122.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku122.Location = New System.Drawing.Point(158, 452)
        Me.lblFhyo1Kingaku122.Name = "lblFhyo1Kingaku122"
        Me.lblFhyo1Kingaku122.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku122.TabIndex = 114
        Me.lblFhyo1Kingaku122.Text = "⑫"
        '
        'lblFhyo1Kingaku121
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku121.Appearance = Appearance15
        Me.lblFhyo1Kingaku121.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku121.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku121.JustifyFull = True
        Me.lblFhyo1Kingaku121.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku121.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku121.Location = New System.Drawing.Point(48, 452)
        Me.lblFhyo1Kingaku121.Name = "lblFhyo1Kingaku121"
        Me.lblFhyo1Kingaku121.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1Kingaku121.TabIndex = 113
        Me.lblFhyo1Kingaku121.Text = "差引税額"
        '
        'lblFhyo1Kingaku113
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku113.Appearance = Appearance16
        Me.lblFhyo1Kingaku113.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku113.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku113.Location = New System.Drawing.Point(158, 411)
        Me.lblFhyo1Kingaku113.Name = "lblFhyo1Kingaku113"
        Me.lblFhyo1Kingaku113.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku113.TabIndex = 112
        Me.lblFhyo1Kingaku113.Text = "⑪"
        '
        'lblFhyo1Kingaku112
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku112.Appearance = Appearance17
        Me.lblFhyo1Kingaku112.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

    End Sub

End Class
