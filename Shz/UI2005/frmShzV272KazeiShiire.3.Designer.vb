Partial Public Class frmShzV272KazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        Dim appearance894 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance895 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance896 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance897 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance898 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance899 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance900 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance901 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance902 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance903 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance904 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance905 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiShiireKingaku16
        '
        Me.txtKazeiShiireKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku16.Location = New System.Drawing.Point(608, 748)
        Me.txtKazeiShiireKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku16.Name = "txtKazeiShiireKingaku16"
        Me.txtKazeiShiireKingaku16.ReadOnly = True
        Me.txtKazeiShiireKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku16.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku16.TabIndex = 16
        Me.txtKazeiShiireKingaku16.TabStop = False
        Me.txtKazeiShiireKingaku16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku16.Value = Nothing
        '
        'txtKazeiShiireKingaku15
        '
        Me.txtKazeiShiireKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku15.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku15.Location = New System.Drawing.Point(608, 699)
        Me.txtKazeiShiireKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku15.Name = "txtKazeiShiireKingaku15"
        Me.txtKazeiShiireKingaku15.ReadOnly = True
        Me.txtKazeiShiireKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku15.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku15.TabIndex = 15
        Me.txtKazeiShiireKingaku15.TabStop = False
        Me.txtKazeiShiireKingaku15.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku15.Value = Nothing
        '
        'txtKazeiShiireKingaku14
        '
        Me.txtKazeiShiireKingaku14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku14.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku14.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku14.Location = New System.Drawing.Point(608, 650)
        Me.txtKazeiShiireKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku14.Name = "txtKazeiShiireKingaku14"
        Me.txtKazeiShiireKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku14.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku14.TabIndex = 14
        Me.txtKazeiShiireKingaku14.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku14.Value = Nothing
        '
        'txtKazeiShiireKingaku13
        '
        Me.txtKazeiShiireKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku13.Location = New System.Drawing.Point(608, 601)
        Me.txtKazeiShiireKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku13.Name = "txtKazeiShiireKingaku13"
        Me.txtKazeiShiireKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku13.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.TabIndex = 13
        Me.txtKazeiShiireKingaku13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku13.Value = Nothing
        '
        'txtKazeiShiireKingaku12
        '
        Me.txtKazeiShiireKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku12.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12.Location = New System.Drawing.Point(608, 552)
        Me.txtKazeiShiireKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku12.Name = "txtKazeiShiireKingaku12"
        Me.txtKazeiShiireKingaku12.ReadOnly = True
        Me.txtKazeiShiireKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku12.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12.TabIndex = 12
        Me.txtKazeiShiireKingaku12.TabStop = False
        Me.txtKazeiShiireKingaku12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku12.Value = Nothing
        '
        'txtKazeiShiireKingaku11
        '
        Me.txtKazeiShiireKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku11.Location = New System.Drawing.Point(608, 503)
        Me.txtKazeiShiireKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku11.Name = "txtKazeiShiireKingaku11"
        Me.txtKazeiShiireKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku11.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku11.TabIndex = 11
        Me.txtKazeiShiireKingaku11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku11.Value = Nothing
        '
        'txtKazeiShiireKingaku10
        '
        Me.txtKazeiShiireKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku10.Location = New System.Drawing.Point(608, 454)
        Me.txtKazeiShiireKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku10.Name = "txtKazeiShiireKingaku10"
        Me.txtKazeiShiireKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku10.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10.TabIndex = 10
        Me.txtKazeiShiireKingaku10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku10.Value = Nothing
        '
        'txtKazeiShiireKingaku9
        '
        Me.txtKazeiShiireKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9.Location = New System.Drawing.Point(608, 405)
        Me.txtKazeiShiireKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9.Name = "txtKazeiShiireKingaku9"
        Me.txtKazeiShiireKingaku9.ReadOnly = True
        Me.txtKazeiShiireKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku9.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9.TabIndex = 8
        Me.txtKazeiShiireKingaku9.TabStop = False
        Me.txtKazeiShiireKingaku9.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku9.Value = Nothing
        '
        'txtKazeiShiireKingaku6
        '
        Me.txtKazeiShiireKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6.Location = New System.Drawing.Point(608, 258)
        Me.txtKazeiShiireKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku6.Name = "txtKazeiShiireKingaku6"
        Me.txtKazeiShiireKingaku6.ReadOnly = True
        Me.txtKazeiShiireKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku6.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6.TabIndex = 5
        Me.txtKazeiShiireKingaku6.TabStop = False
        Me.txtKazeiShiireKingaku6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku6.Value = Nothing
        '
        'txtKazeiShiireKingaku3
        '
        Me.txtKazeiShiireKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3.Location = New System.Drawing.Point(608, 111)
        Me.txtKazeiShiireKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku3.Name = "txtKazeiShiireKingaku3"
        Me.txtKazeiShiireKingaku3.ReadOnly = True
        Me.txtKazeiShiireKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku3.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiShiireKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3.TabIndex = 2
        Me.txtKazeiShiireKingaku3.TabStop = False
        Me.txtKazeiShiireKingaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku3.Value = Nothing
        '
        'lblKazeiShiireKingaku9_2
        '
        appearance894.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku9_2.Appearance = appearance894
        Me.lblKazeiShiireKingaku9_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku9_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9_2.JustifyFull = True
        Me.lblKazeiShiireKingaku9_2.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku9_2.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku9_2.Location = New System.Drawing.Point(54, 420)
        Me.lblKazeiShiireKingaku9_2.Name = "lblKazeiShiireKingaku9_2"
        Me.lblKazeiShiireKingaku9_2.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku9_2.TabIndex = 92
        Me.lblKazeiShiireKingaku9_2.Text = "（課税取引金額計算表（不動産所得用）の⑭Ｃ欄の金額）"
        '
        'lblKazeiShiireKingaku9_1
        '
        appearance895.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku9_1.Appearance = appearance895
        Me.lblKazeiShiireKingaku9_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9_1.JustifyFull = True
        Me.lblKazeiShiireKingaku9_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku9_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku9_1.Location = New System.Drawing.Point(54, 399)
        Me.lblKazeiShiireKingaku9_1.Name = "lblKazeiShiireKingaku9_1"
        Me.lblKazeiShiireKingaku9_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku9_1.TabIndex = 91
        Me.lblKazeiShiireKingaku9_1.Text = "差引課税仕入高（⑦－⑧）"
        '
        'lblKazeiShiireKingaku8_2
        '
        appearance896.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku8_2.Appearance = appearance896
        Me.lblKazeiShiireKingaku8_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku8_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8_2.JustifyFull = True
        Me.lblKazeiShiireKingaku8_2.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku8_2.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku8_2.Location = New System.Drawing.Point(54, 372)
        Me.lblKazeiShiireKingaku8_2.Name = "lblKazeiShiireKingaku8_2"
        Me.lblKazeiShiireKingaku8_2.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku8_2.TabIndex = 90
        Me.lblKazeiShiireKingaku8_2.Text = "（課税取引金額計算表（不動産所得用）の⑭Ｂ欄の金額）"
        '
        'lblKazeiShiireKingaku8_1
        '
        appearance897.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku8_1.Appearance = appearance897
        Me.lblKazeiShiireKingaku8_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8_1.JustifyFull = True
        Me.lblKazeiShiireKingaku8_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku8_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku8_1.Location = New System.Drawing.Point(54, 351)
        Me.lblKazeiShiireKingaku8_1.Name = "lblKazeiShiireKingaku8_1"
        Me.lblKazeiShiireKingaku8_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku8_1.TabIndex = 89
        Me.lblKazeiShiireKingaku8_1.Text = "⑦のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku7_2
        '
        appearance898.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku7_2.Appearance = appearance898
        Me.lblKazeiShiireKingaku7_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7_2.JustifyFull = True
        Me.lblKazeiShiireKingaku7_2.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku7_2.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku7_2.Location = New System.Drawing.Point(54, 324)
        Me.lblKazeiShiireKingaku7_2.Name = "lblKazeiShiireKingaku7_2"
        Me.lblKazeiShiireKingaku7_2.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku7_2.TabIndex = 88
        Me.lblKazeiShiireKingaku7_2.Text = "（課税取引金額計算表（不動産所得用）の⑭Ａ欄の金額）"
        '
        'lblKazeiShiireKingaku7_1
        '
        appearance899.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku7_1.Appearance = appearance899
        Me.lblKazeiShiireKingaku7_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7_1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7_1.JustifyFull = True
        Me.lblKazeiShiireKingaku7_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku7_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku7_1.Location = New System.Drawing.Point(54, 302)
        Me.lblKazeiShiireKingaku7_1.Name = "lblKazeiShiireKingaku7_1"
        Me.lblKazeiShiireKingaku7_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku7_1.TabIndex = 87
        Me.lblKazeiShiireKingaku7_1.Text = "損益計算書の必要経費の合計額"
        '
        'lblKazeiShiireKingaku6_2
        '
        appearance900.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku6_2.Appearance = appearance900
        Me.lblKazeiShiireKingaku6_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku6_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku6_2.JustifyFull = True
        Me.lblKazeiShiireKingaku6_2.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku6_2.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku6_2.Location = New System.Drawing.Point(54, 273)
        Me.lblKazeiShiireKingaku6_2.Name = "lblKazeiShiireKingaku6_2"
        Me.lblKazeiShiireKingaku6_2.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku6_2.TabIndex = 86
        Me.lblKazeiShiireKingaku6_2.Text = "（課税取引金額計算表（農業所得用）の○Ｃ欄の金額）"
        '
        'lblKazeiShiireKingaku6_1
        '
        appearance901.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku6_1.Appearance = appearance901
        Me.lblKazeiShiireKingaku6_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku6_1.JustifyFull = True
        Me.lblKazeiShiireKingaku6_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku6_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku6_1.Location = New System.Drawing.Point(54, 252)
        Me.lblKazeiShiireKingaku6_1.Name = "lblKazeiShiireKingaku6_1"
        Me.lblKazeiShiireKingaku6_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku6_1.TabIndex = 85
        Me.lblKazeiShiireKingaku6_1.Text = "差引課税仕入高（④－⑤）"
        '
        'lblKazeiShiireKingaku5_2
        '
        appearance902.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku5_2.Appearance = appearance902
        Me.lblKazeiShiireKingaku5_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku5_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku5_2.JustifyFull = True
        Me.lblKazeiShiireKingaku5_2.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku5_2.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku5_2.Location = New System.Drawing.Point(54, 223)
        Me.lblKazeiShiireKingaku5_2.Name = "lblKazeiShiireKingaku5_2"
        Me.lblKazeiShiireKingaku5_2.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku5_2.TabIndex = 84
        Me.lblKazeiShiireKingaku5_2.Text = "（課税取引金額計算表（農業所得用）の○Ｂ欄の金額）"
        '
        'lblKazeiShiireKingaku5_1
        '
        appearance903.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku5_1.Appearance = appearance903
        Me.lblKazeiShiireKingaku5_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku5_1.JustifyFull = True
        Me.lblKazeiShiireKingaku5_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku5_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku5_1.Location = New System.Drawing.Point(54, 203)
        Me.lblKazeiShiireKingaku5_1.Name = "lblKazeiShiireKingaku5_1"
        Me.lblKazeiShiireKingaku5_1.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku5_1.TabIndex = 83
        Me.lblKazeiShiireKingaku5_1.Text = "④のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku4_2
        '
        appearance904.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku4_2.Appearance = appearance904
        Me.lblKazeiShiireKingaku4_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku4_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku4_2.JustifyFull = True
        Me.lblKazeiShiireKingaku4_2.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku4_2.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku4_2.Location = New System.Drawing.Point(54, 175)
        Me.lblKazeiShiireKingaku4_2.Name = "lblKazeiShiireKingaku4_2"
        Me.lblKazeiShiireKingaku4_2.Size = New System.Drawing.Size(520, 17)
        Me.lblKazeiShiireKingaku4_2.TabIndex = 82
        Me.lblKazeiShiireKingaku4_2.Text = "（課税取引金額計算表（ 農 業 所 得 用 ）の○Ａ欄の金額）"
        '
        'lblKazeiShiireKingaku4_1
        '
        appearance905.TextHAlignAsString = "Center"
        Me.lblKazeiShiireKingaku4_1.Appearance = appearance905
        Me.lblKazeiShiireKingaku4_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku4_1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku4_1.JustifyFull = True
        Me.lblKazeiShiireKingaku4_1.JustifyPaddingLeft = 10
        Me.lblKazeiShiireKingaku4_1.JustifyPaddingRight = 10
        Me.lblKazeiShiireKingaku4_1.Location = New System.Drawing.Point(54, 153)
        Me.lblKazeiShiireKingaku4_1.Name = "lblKazeiShiireKingaku4_1"
    End Sub

#End Region

End Class
