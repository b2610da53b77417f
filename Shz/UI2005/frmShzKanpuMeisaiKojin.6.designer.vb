Partial Public Class frmShzKanpuMeisaiKojin
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKessangaku3
        '
        Me.txtKessangaku3.Location = New System.Drawing.Point(277, 191)
        Me.txtKessangaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku3.Name = "txtKessangaku3"
        Me.txtKessangaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessangaku3.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku3.TabIndex = 8
        Me.txtKessangaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKessangaku3.Value = Nothing
        '
        'txtKazeiShiiredaka2
        '
        Me.txtKazeiShiiredaka2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiShiiredaka2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka2.Location = New System.Drawing.Point(653, 156)
        Me.txtKazeiShiiredaka2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka2.Name = "txtKazeiShiiredaka2"
        Me.txtKazeiShiiredaka2.ReadOnly = True
        Me.txtKazeiShiiredaka2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiiredaka2.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka2.TabIndex = 7
        Me.txtKazeiShiiredaka2.TabStop = False
        Me.txtKazeiShiiredaka2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiiredaka2.Value = Nothing
        '
        'txtKazeiShiireIgai5
        '
        Me.txtKazeiShiireIgai5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireIgai5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai5.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiShiireIgai5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai5.Location = New System.Drawing.Point(465, 271)
        Me.txtKazeiShiireIgai5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai5.Name = "txtKazeiShiireIgai5"
        Me.txtKazeiShiireIgai5.ReadOnly = True
        Me.txtKazeiShiireIgai5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireIgai5.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai5.TabIndex = 15
        Me.txtKazeiShiireIgai5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireIgai5.Value = Nothing
        '
        'txtKessangaku5
        '
        Me.txtKessangaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKessangaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKessangaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku5.Location = New System.Drawing.Point(277, 271)
        Me.txtKessangaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku5.Name = "txtKessangaku5"
        Me.txtKessangaku5.ReadOnly = True
        Me.txtKessangaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessangaku5.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku5.TabIndex = 14
        Me.txtKessangaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKessangaku5.Value = Nothing
        '
        'txtKazeiShiireIgai2
        '
        Me.txtKazeiShiireIgai2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireIgai2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiShiireIgai2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai2.Location = New System.Drawing.Point(465, 156)
        Me.txtKazeiShiireIgai2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai2.Name = "txtKazeiShiireIgai2"
        Me.txtKazeiShiireIgai2.ReadOnly = True
        Me.txtKazeiShiireIgai2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireIgai2.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai2.TabIndex = 6
        Me.txtKazeiShiireIgai2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireIgai2.Value = Nothing
        '
        'txtKessangaku2
        '
        Me.txtKessangaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKessangaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKessangaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku2.Location = New System.Drawing.Point(277, 156)
        Me.txtKessangaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku2.Name = "txtKessangaku2"
        Me.txtKessangaku2.ReadOnly = True
        Me.txtKessangaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessangaku2.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku2.TabIndex = 5
        Me.txtKessangaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKessangaku2.Value = Nothing
        '
        'txtKazeiShiireIgai1
        '
        Me.txtKazeiShiireIgai1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireIgai1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiShiireIgai1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai1.Location = New System.Drawing.Point(465, 116)
        Me.txtKazeiShiireIgai1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai1.Name = "txtKazeiShiireIgai1"
        Me.txtKazeiShiireIgai1.ReadOnly = True
        Me.txtKazeiShiireIgai1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireIgai1.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai1.TabIndex = 3
        Me.txtKazeiShiireIgai1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireIgai1.Value = Nothing
        '
        'txtKazeiShiiredaka1
        '
        Me.txtKazeiShiiredaka1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiShiiredaka1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka1.Location = New System.Drawing.Point(653, 116)
        Me.txtKazeiShiiredaka1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka1.Name = "txtKazeiShiiredaka1"
        Me.txtKazeiShiiredaka1.ReadOnly = True
        Me.txtKazeiShiiredaka1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiiredaka1.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka1.TabIndex = 4
        Me.txtKazeiShiiredaka1.TabStop = False
        Me.txtKazeiShiiredaka1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiiredaka1.Value = Nothing
        '
        'txtKessangaku1
        '
        Me.txtKessangaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKessangaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKessangaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku1.Location = New System.Drawing.Point(277, 116)
        Me.txtKessangaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku1.Name = "txtKessangaku1"
        Me.txtKessangaku1.ReadOnly = True
        Me.txtKessangaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessangaku1.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku1.TabIndex = 2
        Me.txtKessangaku1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKessangaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKessangaku1.Value = Nothing
        '
        'lblKazeisiiredaka
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblKazeisiiredaka.Appearance = Appearance1
        Me.lblKazeisiiredaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeisiiredaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeisiiredaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeisiiredaka.Location = New System.Drawing.Point(641, 68)
        Me.lblKazeisiiredaka.Name = "lblKazeisiiredaka"
        Me.lblKazeisiiredaka.Size = New System.Drawing.Size(189, 40)
        Me.lblKazeisiiredaka.TabIndex = 6
        Me.lblKazeisiiredaka.Text = "課税仕入高"
        '
        'lblRoran
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblRoran.Appearance = Appearance5
        Me.lblRoran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRoran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRoran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRoran.Location = New System.Drawing.Point(453, 68)
        Me.lblRoran.Name = "lblRoran"
        Me.lblRoran.Size = New System.Drawing.Size(189, 40)
        Me.lblRoran.TabIndex = 137
        Me.lblRoran.Text = "左のうち課税仕入" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "れにならないもの"
        '
        'lblIran
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblIran.Appearance = Appearance6
        Me.lblIran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIran.Location = New System.Drawing.Point(265, 68)
        Me.lblIran.Name = "lblIran"
        Me.lblIran.Size = New System.Drawing.Size(189, 40)
        Me.lblIran.TabIndex = 136
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(641, 587)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine51.TabIndex = 89
        Me.JalnorexLine51.TabStop = False
        '
        'lblSiireKojogaku2
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSiireKojogaku2.Appearance = Appearance7
        Me.lblSiireKojogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiireKojogaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSiireKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiireKojogaku2.JustifyPaddingLeft = 10
        Me.lblSiireKojogaku2.JustifyPaddingRight = 10
        Me.lblSiireKojogaku2.Location = New System.Drawing.Point(265, 587)
        Me.lblSiireKojogaku2.Name = "lblSiireKojogaku2"
        Me.lblSiireKojogaku2.Size = New System.Drawing.Size(377, 40)
        Me.lblSiireKojogaku2.TabIndex = 88
        Me.lblSiireKojogaku2.Text = " ⑫の金額に対する消費税額"
        '
        'ItemNumberLabel13
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel13.Appearance = Appearance8
        Me.ItemNumberLabel13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel13.Location = New System.Drawing.Point(235, 586)
        Me.ItemNumberLabel13.Name = "lblNo13"
        Me.ItemNumberLabel13.Size = New System.Drawing.Size(31, 41)
        Me.ItemNumberLabel13.TabIndex = 87
        Me.ItemNumberLabel13.Text = "⑬"
        '
        'lblSiireKojogaku1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSiireKojogaku1.Appearance = Appearance2
        Me.lblSiireKojogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiireKojogaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSiireKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiireKojogaku1.JustifyFull = True
        Me.lblSiireKojogaku1.JustifyPaddingLeft = 10
        Me.lblSiireKojogaku1.JustifyPaddingRight = 10
        Me.lblSiireKojogaku1.Location = New System.Drawing.Point(8, 587)
        Me.lblSiireKojogaku1.Name = "lblSiireKojogaku1"
        Me.lblSiireKojogaku1.Size = New System.Drawing.Size(228, 40)
        Me.lblSiireKojogaku1.TabIndex = 86
        Me.lblSiireKojogaku1.Text = "課税仕入れ等の税額の合計額"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine49.Location = New System.Drawing.Point(641, 544)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine49.TabIndex = 84
        Me.JalnorexLine49.TabStop = False
        '
        'lblKazeisiiredakaGokei2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeisiiredakaGokei2.Appearance = Appearance3
        Me.lblKazeisiiredakaGokei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeisiiredakaGokei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeisiiredakaGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeisiiredakaGokei2.JustifyFull = True
        Me.lblKazeisiiredakaGokei2.JustifyPaddingLeft = 10
        Me.lblKazeisiiredakaGokei2.JustifyPaddingRight = 10
        Me.lblKazeisiiredakaGokei2.Location = New System.Drawing.Point(265, 544)
        Me.lblKazeisiiredakaGokei2.Name = "lblKazeisiiredakaGokei2"
        Me.lblKazeisiiredakaGokei2.Size = New System.Drawing.Size(377, 40)
        Me.lblKazeisiiredakaGokei2.TabIndex = 83
        Me.lblKazeisiiredakaGokei2.Text = "④、⑦、⑪の合計額を記載してください。"
        '
        'ItemNumberLabel12
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel12.Appearance = Appearance4
        Me.ItemNumberLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel12.Location = New System.Drawing.Point(235, 544)
        Me.ItemNumberLabel12.Name = "lblNo12"
        Me.ItemNumberLabel12.Size = New System.Drawing.Size(31, 40)
        Me.ItemNumberLabel12.TabIndex = 82
        Me.ItemNumberLabel12.Text = "⑫"
        '
        'lblKazeisiiredakaGokei1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKazeisiiredakaGokei1.Appearance = Appearance9
        Me.lblKazeisiiredakaGokei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeisiiredakaGokei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeisiiredakaGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeisiiredakaGokei1.JustifyFull = True
        Me.lblKazeisiiredakaGokei1.JustifyPaddingLeft = 10
        Me.lblKazeisiiredakaGokei1.JustifyPaddingRight = 10
        Me.lblKazeisiiredakaGokei1.Location = New System.Drawing.Point(8, 544)
        Me.lblKazeisiiredakaGokei1.Name = "lblKazeisiiredakaGokei1"
        Me.lblKazeisiiredakaGokei1.Size = New System.Drawing.Size(228, 40)
        Me.lblKazeisiiredakaGokei1.TabIndex = 81
        Me.lblKazeisiiredakaGokei1.Text = "課税仕入高の合計額"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine45.Location = New System.Drawing.Point(641, 501)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine45.TabIndex = 79
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine46.Location = New System.Drawing.Point(453, 501)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine46.TabIndex = 78
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine47.Location = New System.Drawing.Point(265, 501)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine47.TabIndex = 77
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine42.Location = New System.Drawing.Point(641, 462)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine42.TabIndex = 76
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine43.Location = New System.Drawing.Point(453, 462)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine43.TabIndex = 75
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine44.Location = New System.Drawing.Point(265, 462)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine44.TabIndex = 74
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine39.Location = New System.Drawing.Point(641, 423)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine39.TabIndex = 73
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine40.Location = New System.Drawing.Point(453, 423)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine40.TabIndex = 72
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(265, 423)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine41.TabIndex = 71
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine36.Location = New System.Drawing.Point(641, 384)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine36.TabIndex = 70
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
