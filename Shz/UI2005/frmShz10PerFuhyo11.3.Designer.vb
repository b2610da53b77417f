Partial Class frmShz10PerFuhyo11
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo1_1Kingaku4X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku4X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku4X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku4X.TabIndex = 19
        Me.txtFhyo1_1Kingaku4X.TabStop = False
        Me.txtFhyo1_1Kingaku4X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku4X.Value = Nothing
        '
        'txtFhyo1_1Kingaku3X
        '
        Me.txtFhyo1_1Kingaku3X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku3X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku3X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku3X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku3X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku3X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku3X.Location = New System.Drawing.Point(181, 170)
        Me.txtFhyo1_1Kingaku3X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku3X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku3X.Name = "txtFhyo1_1Kingaku3X"
        Me.txtFhyo1_1Kingaku3X.ReadOnly = True
        Me.txtFhyo1_1Kingaku3X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku3X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku3X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku3X.TabIndex = 15
        Me.txtFhyo1_1Kingaku3X.TabStop = False
        Me.txtFhyo1_1Kingaku3X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku3X.Value = Nothing
        '
        'txtFhyo1_1Kingaku2X
        '
        Me.txtFhyo1_1Kingaku2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku2X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku2X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku2X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2X.Location = New System.Drawing.Point(181, 129)
        Me.txtFhyo1_1Kingaku2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku2X.Name = "txtFhyo1_1Kingaku2X"
        Me.txtFhyo1_1Kingaku2X.ReadOnly = True
        Me.txtFhyo1_1Kingaku2X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku2X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2X.TabIndex = 11
        Me.txtFhyo1_1Kingaku2X.TabStop = False
        Me.txtFhyo1_1Kingaku2X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku2X.Value = Nothing
        '
        'txtFhyo1_1Kingaku1_1X
        '
        Me.txtFhyo1_1Kingaku1_1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1_1X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku1_1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1_1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_1X.Location = New System.Drawing.Point(181, 49)
        Me.txtFhyo1_1Kingaku1_1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1_1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1_1X.Name = "txtFhyo1_1Kingaku1_1X"
        Me.txtFhyo1_1Kingaku1_1X.ReadOnly = True
        Me.txtFhyo1_1Kingaku1_1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku1_1X.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_1Kingaku1_1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_1X.TabIndex = 4
        Me.txtFhyo1_1Kingaku1_1X.TabStop = False
        Me.txtFhyo1_1Kingaku1_1X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku1_1X.Value = Nothing
        '
        'txtFhyo1_1Kingaku1X
        '
        Me.txtFhyo1_1Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1X.Location = New System.Drawing.Point(181, 16)
        Me.txtFhyo1_1Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1X.Name = "txtFhyo1_1Kingaku1X"
        Me.txtFhyo1_1Kingaku1X.ReadOnly = True
        Me.txtFhyo1_1Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku1X.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_1Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1X.TabIndex = 0
        Me.txtFhyo1_1Kingaku1X.TabStop = False
        Me.txtFhyo1_1Kingaku1X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku1X.Value = Nothing
        '
        'txtFhyo1_1Kingaku5_2X
        '
        Me.txtFhyo1_1Kingaku5_2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5_2X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku5_2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_2X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_2X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5_2X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_2X.Location = New System.Drawing.Point(181, 334)
        Me.txtFhyo1_1Kingaku5_2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5_2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5_2X.Name = "txtFhyo1_1Kingaku5_2X"
        Me.txtFhyo1_1Kingaku5_2X.ReadOnly = True
        Me.txtFhyo1_1Kingaku5_2X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5_2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5_2X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_2X.TabIndex = 31
        Me.txtFhyo1_1Kingaku5_2X.TabStop = False
        Me.txtFhyo1_1Kingaku5_2X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku5_2X.Value = Nothing
        '
        'txtFhyo1_1Kingaku1_2X
        '
        Me.txtFhyo1_1Kingaku1_2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1_2X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku1_2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_2X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_2X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1_2X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_2X.Location = New System.Drawing.Point(181, 90)
        Me.txtFhyo1_1Kingaku1_2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1_2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1_2X.Name = "txtFhyo1_1Kingaku1_2X"
        Me.txtFhyo1_1Kingaku1_2X.ReadOnly = True
        Me.txtFhyo1_1Kingaku1_2X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku1_2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku1_2X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_2X.TabIndex = 8
        Me.txtFhyo1_1Kingaku1_2X.TabStop = False
        Me.txtFhyo1_1Kingaku1_2X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku1_2X.Value = Nothing
        '
        'lblFhyo1_1Kingaku5Uchiwake
        '
        Me.lblFhyo1_1Kingaku5Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5Uchiwake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo1_1Kingaku5Uchiwake.IsVertical = True
        Me.lblFhyo1_1Kingaku5Uchiwake.Location = New System.Drawing.Point(49, 288)
        Me.lblFhyo1_1Kingaku5Uchiwake.Name = "lblFhyo1_1Kingaku5Uchiwake"
        Me.lblFhyo1_1Kingaku5Uchiwake.Size = New System.Drawing.Size(17, 76)
        Me.lblFhyo1_1Kingaku5Uchiwake.TabIndex = 923
        Me.lblFhyo1_1Kingaku5Uchiwake.TabStop = False
        Me.lblFhyo1_1Kingaku5Uchiwake.Text = "⑤の内訳"
        Me.lblFhyo1_1Kingaku5Uchiwake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoZeigaku
        '
        Me.lblKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZeigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoZeigaku.IsVertical = True
        Me.lblKojoZeigaku.Location = New System.Drawing.Point(9, 204)
        Me.lblKojoZeigaku.Name = "lblKojoZeigaku"
        Me.lblKojoZeigaku.Size = New System.Drawing.Size(29, 238)
        Me.lblKojoZeigaku.TabIndex = 922
        Me.lblKojoZeigaku.TabStop = False
        Me.lblKojoZeigaku.Text = "控      除      税      額"
        Me.lblKojoZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotDot
        Me.JalnorexLine58.Location = New System.Drawing.Point(340, 327)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(159, 39)
        Me.JalnorexLine58.TabIndex = 920
        Me.JalnorexLine58.TabStop = False
        '
        'txtFhyo1_1Kingaku5_2E
        '
        Me.txtFhyo1_1Kingaku5_2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5_2E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku5_2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku5_2E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5_2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku5_2E.Location = New System.Drawing.Point(503, 334)
        Me.txtFhyo1_1Kingaku5_2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5_2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5_2E.Name = "txtFhyo1_1Kingaku5_2E"
        Me.txtFhyo1_1Kingaku5_2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5_2E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5_2E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_2E.TabIndex = 32
        Me.txtFhyo1_1Kingaku5_2E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku5_2E.Value = Nothing
        '
        'txtFhyo1_1Kingaku5E
        '
        Me.txtFhyo1_1Kingaku5E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku5E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku5E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5E.Location = New System.Drawing.Point(503, 252)
        Me.txtFhyo1_1Kingaku5E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5E.Name = "txtFhyo1_1Kingaku5E"
        Me.txtFhyo1_1Kingaku5E.ReadOnly = True
        Me.txtFhyo1_1Kingaku5E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5E.TabIndex = 25
        Me.txtFhyo1_1Kingaku5E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku5E.Value = Nothing
        '
        'txtFhyo1_1Kingaku5D
        '
        Me.txtFhyo1_1Kingaku5D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5D.Location = New System.Drawing.Point(342, 252)
        Me.txtFhyo1_1Kingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5D.Name = "txtFhyo1_1Kingaku5D"
        Me.txtFhyo1_1Kingaku5D.ReadOnly = True
        Me.txtFhyo1_1Kingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5D.TabIndex = 24
        Me.txtFhyo1_1Kingaku5D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_1Kingaku5D.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotDot
        Me.JalnorexLine56.Location = New System.Drawing.Point(340, 82)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(160, 39)
        Me.JalnorexLine56.TabIndex = 914
        Me.JalnorexLine56.TabStop = False
        '
        'lblFhyo1_1Kingaku1_2No
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku1_2No.Appearance = Appearance9
        Me.lblFhyo1_1Kingaku1_2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1_2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1_2No.Location = New System.Drawing.Point(159, 84)
        Me.lblFhyo1_1Kingaku1_2No.Name = "lblFhyo1_1Kingaku1_2No"
        Me.lblFhyo1_1Kingaku1_2No.Size = New System.Drawing.Size(19, 37)
        Me.lblFhyo1_1Kingaku1_2No.TabIndex = 910
        Me.lblFhyo1_1Kingaku1_2No.Text = "①❘2"
        '
        'lblFhyo1_1Kingaku1_1No
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku1_1No.Appearance = Appearance10
        Me.lblFhyo1_1Kingaku1_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1_1No.Location = New System.Drawing.Point(159, 43)
        Me.lblFhyo1_1Kingaku1_1No.Name = "lblFhyo1_1Kingaku1_1No"
        Me.lblFhyo1_1Kingaku1_1No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo1_1Kingaku1_1No.TabIndex = 909
        Me.lblFhyo1_1Kingaku1_1No.Text = "①❘1"
        '
        'lblFhyo1_1Kingaku1_2x2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku1_2x2.Appearance = Appearance11
        Me.lblFhyo1_1Kingaku1_2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1_2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1_2x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku1_2x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku1_2x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku1_2x2.Location = New System.Drawing.Point(24, 104)
        Me.lblFhyo1_1Kingaku1_2x2.Name = "lblFhyo1_1Kingaku1_2x2"
        Me.lblFhyo1_1Kingaku1_2x2.Size = New System.Drawing.Size(131, 15)
        Me.lblFhyo1_1Kingaku1_2x2.TabIndex = 908
        Me.lblFhyo1_1Kingaku1_2x2.Text = "係る支払対価の額"
        '
        'lblFhyo1_1Kingaku1_2x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku1_2x1.Appearance = Appearance12
        Me.lblFhyo1_1Kingaku1_2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1_2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1_2x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku1_2x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku1_2x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku1_2x1.Location = New System.Drawing.Point(25, 82)
        Me.lblFhyo1_1Kingaku1_2x1.Name = "lblFhyo1_1Kingaku1_2x1"
        Me.lblFhyo1_1Kingaku1_2x1.Size = New System.Drawing.Size(131, 21)
        Me.lblFhyo1_1Kingaku1_2x1.TabIndex = 907
        Me.lblFhyo1_1Kingaku1_2x1.Text = "特定課税仕入れに"
        '
        'lblFhyo1_1Kingaku1_1x2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku1_1x2.Appearance = Appearance13
        Me.lblFhyo1_1Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku1_1x2.Location = New System.Drawing.Point(24, 64)
        Me.lblFhyo1_1Kingaku1_1x2.Name = "lblFhyo1_1Kingaku1_1x2"
        Me.lblFhyo1_1Kingaku1_1x2.Size = New System.Drawing.Size(131, 15)
        Me.lblFhyo1_1Kingaku1_1x2.TabIndex = 906
        Me.lblFhyo1_1Kingaku1_1x2.Text = "の対価の額"
        '
        'lblFhyo1Kingaku1Uchiwake
        '
        Me.lblFhyo1Kingaku1Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1Uchiwake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo1Kingaku1Uchiwake.IsVertical = True
        Me.lblFhyo1Kingaku1Uchiwake.Location = New System.Drawing.Point(2, 42)
        Me.lblFhyo1Kingaku1Uchiwake.Name = "lblFhyo1Kingaku1Uchiwake"
        Me.lblFhyo1Kingaku1Uchiwake.Size = New System.Drawing.Size(17, 79)
        Me.lblFhyo1Kingaku1Uchiwake.TabIndex = 905
        Me.lblFhyo1Kingaku1Uchiwake.TabStop = False
        Me.lblFhyo1Kingaku1Uchiwake.Text = "①の内訳"
        Me.lblFhyo1Kingaku1Uchiwake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine54.Location = New System.Drawing.Point(23, 41)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine54.TabIndex = 904
        Me.JalnorexLine54.TabStop = False
        '
        'txtFhyo1_1Kingaku2F
        '
        Me.txtFhyo1_1Kingaku2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku2F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_1Kingaku2F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2F.Location = New System.Drawing.Point(665, 129)
        Me.txtFhyo1_1Kingaku2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku2F.Name = "txtFhyo1_1Kingaku2F"
        Me.txtFhyo1_1Kingaku2F.ReadOnly = True
        Me.txtFhyo1_1Kingaku2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku2F.Size = New System.Drawing.Size(156, 25)
    End Sub

End Class
