Partial Public Class frmShz10PerFuhyo11
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo1_1Kingaku5_1D
        '
        Me.txtFhyo1_1Kingaku5_1D.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku5_1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku5_1D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5_1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku5_1D.Location = New System.Drawing.Point(342, 293)
        Me.txtFhyo1_1Kingaku5_1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5_1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5_1D.Name = "txtFhyo1_1Kingaku5_1D"
        Me.txtFhyo1_1Kingaku5_1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5_1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5_1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1D.TabIndex = 28
        Me.txtFhyo1_1Kingaku5_1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku5_1D.Value = Nothing
        '
        'txtFhyo1_1Kingaku5F
        '
        Me.txtFhyo1_1Kingaku5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku5F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5F.Location = New System.Drawing.Point(664, 252)
        Me.txtFhyo1_1Kingaku5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5F.Name = "txtFhyo1_1Kingaku5F"
        Me.txtFhyo1_1Kingaku5F.ReadOnly = True
        Me.txtFhyo1_1Kingaku5F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5F.TabIndex = 26
        Me.txtFhyo1_1Kingaku5F.TabStop = False
        Me.txtFhyo1_1Kingaku5F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku5F.Value = Nothing
        '
        'txtFhyo1_1Kingaku4F
        '
        Me.txtFhyo1_1Kingaku4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku4F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku4F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku4F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4F.Location = New System.Drawing.Point(664, 211)
        Me.txtFhyo1_1Kingaku4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku4F.Name = "txtFhyo1_1Kingaku4F"
        Me.txtFhyo1_1Kingaku4F.ReadOnly = True
        Me.txtFhyo1_1Kingaku4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku4F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku4F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4F.TabIndex = 22
        Me.txtFhyo1_1Kingaku4F.TabStop = False
        Me.txtFhyo1_1Kingaku4F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku4F.Value = Nothing
        '
        'txtFhyo1_1Kingaku4E
        '
        Me.txtFhyo1_1Kingaku4E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku4E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku4E.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku4E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku4E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4E.Location = New System.Drawing.Point(503, 211)
        Me.txtFhyo1_1Kingaku4E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku4E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku4E.Name = "txtFhyo1_1Kingaku4E"
        Me.txtFhyo1_1Kingaku4E.ReadOnly = True
        Me.txtFhyo1_1Kingaku4E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku4E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku4E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4E.TabIndex = 21
        Me.txtFhyo1_1Kingaku4E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku4E.Value = Nothing
        '
        'txtFhyo1_1Kingaku4D
        '
        Me.txtFhyo1_1Kingaku4D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku4D.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku4D.Location = New System.Drawing.Point(342, 211)
        Me.txtFhyo1_1Kingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku4D.Name = "txtFhyo1_1Kingaku4D"
        Me.txtFhyo1_1Kingaku4D.ReadOnly = True
        Me.txtFhyo1_1Kingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku4D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4D.TabIndex = 20
        Me.txtFhyo1_1Kingaku4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku4D.Value = Nothing
        '
        'txtFhyo1_1Kingaku3F
        '
        Me.txtFhyo1_1Kingaku3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku3F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku3F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3F.Location = New System.Drawing.Point(664, 170)
        Me.txtFhyo1_1Kingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku3F.Name = "txtFhyo1_1Kingaku3F"
        Me.txtFhyo1_1Kingaku3F.ReadOnly = True
        Me.txtFhyo1_1Kingaku3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku3F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3F.TabIndex = 18
        Me.txtFhyo1_1Kingaku3F.TabStop = False
        Me.txtFhyo1_1Kingaku3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku3F.Value = Nothing
        '
        'txtFhyo1_1Kingaku3E
        '
        Me.txtFhyo1_1Kingaku3E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku3E.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3E.Location = New System.Drawing.Point(503, 170)
        Me.txtFhyo1_1Kingaku3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku3E.Name = "txtFhyo1_1Kingaku3E"
        Me.txtFhyo1_1Kingaku3E.ReadOnly = True
        Me.txtFhyo1_1Kingaku3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku3E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3E.TabIndex = 17
        Me.txtFhyo1_1Kingaku3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku3E.Value = Nothing
        '
        'txtFhyo1_1Kingaku3D
        '
        Me.txtFhyo1_1Kingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku3D.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3D.Location = New System.Drawing.Point(342, 170)
        Me.txtFhyo1_1Kingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku3D.Name = "txtFhyo1_1Kingaku3D"
        Me.txtFhyo1_1Kingaku3D.ReadOnly = True
        Me.txtFhyo1_1Kingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku3D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3D.TabIndex = 16
        Me.txtFhyo1_1Kingaku3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku3D.Value = Nothing
        '
        'txtFhyo1_1Kingaku1_1F
        '
        Me.txtFhyo1_1Kingaku1_1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1_1F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku1_1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1_1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1F.Location = New System.Drawing.Point(664, 49)
        Me.txtFhyo1_1Kingaku1_1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1_1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1_1F.Name = "txtFhyo1_1Kingaku1_1F"
        Me.txtFhyo1_1Kingaku1_1F.ReadOnly = True
        Me.txtFhyo1_1Kingaku1_1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku1_1F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku1_1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1F.TabIndex = 7
        Me.txtFhyo1_1Kingaku1_1F.TabStop = False
        Me.txtFhyo1_1Kingaku1_1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku1_1F.Value = Nothing
        '
        'txtFhyo1_1Kingaku1F
        '
        Me.txtFhyo1_1Kingaku1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1F.Location = New System.Drawing.Point(664, 16)
        Me.txtFhyo1_1Kingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1F.Name = "txtFhyo1_1Kingaku1F"
        Me.txtFhyo1_1Kingaku1F.ReadOnly = True
        Me.txtFhyo1_1Kingaku1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku1F.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_1Kingaku1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1F.TabIndex = 3
        Me.txtFhyo1_1Kingaku1F.TabStop = False
        Me.txtFhyo1_1Kingaku1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo1_1Kingaku1F.Value = Nothing
        '
        'lblFhyo1_1Kingaku16No
        '
        appearance105.TextHAlignAsString = "Center"
        appearance105.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku16No.Appearance = appearance105
        Me.lblFhyo1_1Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku16No.Location = New System.Drawing.Point(158, 783)
        Me.lblFhyo1_1Kingaku16No.Name = "lblFhyo1_1Kingaku16No"
        Me.lblFhyo1_1Kingaku16No.Size = New System.Drawing.Size(20, 34)
        Me.lblFhyo1_1Kingaku16No.TabIndex = 130
        Me.lblFhyo1_1Kingaku16No.Text = "⑯"
        '
        'lblFhyo1_1Kingaku16x2
        '
        appearance106.TextHAlignAsString = "Center"
        appearance106.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku16x2.Appearance = appearance106
        Me.lblFhyo1_1Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku16x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku16x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku16x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku16x2.Location = New System.Drawing.Point(2, 800)
        Me.lblFhyo1_1Kingaku16x2.Name = "lblFhyo1_1Kingaku16x2"
        Me.lblFhyo1_1Kingaku16x2.Size = New System.Drawing.Size(155, 18)
        Me.lblFhyo1_1Kingaku16x2.TabIndex = 129
        Me.lblFhyo1_1Kingaku16x2.Text = "（⑮－⑭）"
        '
        'lblFhyo1_1Kingaku16x1
        '
        appearance107.TextHAlignAsString = "Center"
        appearance107.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku16x1.Appearance = appearance107
        Me.lblFhyo1_1Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku16x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku16x1.Location = New System.Drawing.Point(2, 780)
        Me.lblFhyo1_1Kingaku16x1.Name = "lblFhyo1_1Kingaku16x1"
        Me.lblFhyo1_1Kingaku16x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku16x1.TabIndex = 128
        Me.lblFhyo1_1Kingaku16x1.Text = "合計差引譲渡割額"
        '
        'lblFhyo1_1Kingaku15No
        '
        appearance108.TextHAlignAsString = "Center"
        appearance108.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku15No.Appearance = appearance108
        Me.lblFhyo1_1Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku15No.Location = New System.Drawing.Point(158, 744)
        Me.lblFhyo1_1Kingaku15No.Name = "lblFhyo1_1Kingaku15No"
        Me.lblFhyo1_1Kingaku15No.Size = New System.Drawing.Size(20, 27)
        Me.lblFhyo1_1Kingaku15No.TabIndex = 127
        Me.lblFhyo1_1Kingaku15No.Text = "⑮"
        '
        'lblFhyo1_1Kingaku14No
        '
        appearance109.TextHAlignAsString = "Center"
        appearance109.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku14No.Appearance = appearance109
        Me.lblFhyo1_1Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku14No.Location = New System.Drawing.Point(158, 697)
        Me.lblFhyo1_1Kingaku14No.Name = "lblFhyo1_1Kingaku14No"
        Me.lblFhyo1_1Kingaku14No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku14No.TabIndex = 126
        Me.lblFhyo1_1Kingaku14No.Text = "⑭"
        '
        'lblFhyo1_1Kingaku15
        '
        appearance110.TextHAlignAsString = "Center"
        appearance110.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku15.Appearance = appearance110
        Me.lblFhyo1_1Kingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku15.JustifyFull = True
        Me.lblFhyo1_1Kingaku15.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku15.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku15.Location = New System.Drawing.Point(48, 738)
        Me.lblFhyo1_1Kingaku15.Name = "lblFhyo1_1Kingaku15"
        Me.lblFhyo1_1Kingaku15.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_1Kingaku15.TabIndex = 125
        Me.lblFhyo1_1Kingaku15.Text = "納税額"
        '
        'lblFhyo1_1Kingaku14
        '
        appearance111.TextHAlignAsString = "Center"
        appearance111.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku14.Appearance = appearance111
        Me.lblFhyo1_1Kingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku14.JustifyFull = True
        Me.lblFhyo1_1Kingaku14.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku14.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku14.Location = New System.Drawing.Point(48, 697)
        Me.lblFhyo1_1Kingaku14.Name = "lblFhyo1_1Kingaku14"
        Me.lblFhyo1_1Kingaku14.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_1Kingaku14.TabIndex = 124
        Me.lblFhyo1_1Kingaku14.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 697)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(18, 80)
        Me.lblJotoWarigaku.TabIndex = 123
        Me.lblJotoWarigaku.TabStop = False
        Me.lblJotoWarigaku.Text = "譲渡割額"
        Me.lblJotoWarigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 696)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo1_1Kingaku13No
        '
        appearance112.TextHAlignAsString = "Center"
        appearance112.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku13No.Appearance = appearance112
        Me.lblFhyo1_1Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku13No.Location = New System.Drawing.Point(158, 655)
        Me.lblFhyo1_1Kingaku13No.Name = "lblFhyo1_1Kingaku13No"
        Me.lblFhyo1_1Kingaku13No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku13No.TabIndex = 119
        Me.lblFhyo1_1Kingaku13No.Text = "⑬"
        '
        'lblFhyo1_1Kingaku13x3
        '
        appearance113.TextHAlignAsString = "Center"
        appearance113.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku13x3.Appearance = appearance113
        Me.lblFhyo1_1Kingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku13x3.JustifyFull = True
        Me.lblFhyo1_1Kingaku13x3.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku13x3.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku13x3.Location = New System.Drawing.Point(2, 682)
        Me.lblFhyo1_1Kingaku13x3.Name = "lblFhyo1_1Kingaku13x3"
        Me.lblFhyo1_1Kingaku13x3.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1_1Kingaku13x3.TabIndex = 118
        Me.lblFhyo1_1Kingaku13x3.Text = "（⑫－⑪）"

    End Sub

End Class
