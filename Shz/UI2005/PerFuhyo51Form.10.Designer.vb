Partial Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlInput3Sub2
        '
        Me.pnlInput3Sub2.Size = New System.Drawing.Size(823, 331)
        Me.pnlInput3Sub2.TabIndex = 5
        '
        'txtFhyo5_1Kingaku19X
        '
        Me.txtFhyo5_1Kingaku19X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku19X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku19X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku19X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku19X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19X.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku19X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19X.Location = New System.Drawing.Point(181, 295)
        Me.txtFhyo5_1Kingaku19X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku19X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku19X.Name = "txtFhyo5_1Kingaku19X"
        Me.txtFhyo5_1Kingaku19X.ReadOnly = True
        Me.txtFhyo5_1Kingaku19X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku19X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku19X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19X.TabIndex = 87
        Me.txtFhyo5_1Kingaku19X.TabStop = False
        Me.txtFhyo5_1Kingaku19X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku19X.Value = Nothing
        '
        'txtFhyo5_1Kingaku18X
        '
        Me.txtFhyo5_1Kingaku18X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku18X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku18X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku18X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku18X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18X.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku18X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18X.Location = New System.Drawing.Point(181, 255)
        Me.txtFhyo5_1Kingaku18X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku18X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku18X.Name = "txtFhyo5_1Kingaku18X"
        Me.txtFhyo5_1Kingaku18X.ReadOnly = True
        Me.txtFhyo5_1Kingaku18X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku18X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku18X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18X.TabIndex = 83
        Me.txtFhyo5_1Kingaku18X.TabStop = False
        Me.txtFhyo5_1Kingaku18X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku18X.Value = Nothing
        '
        'txtFhyo5_1Kingaku17X
        '
        Me.txtFhyo5_1Kingaku17X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku17X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku17X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku17X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku17X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku17X.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku17X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku17X.Location = New System.Drawing.Point(181, 214)
        Me.txtFhyo5_1Kingaku17X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku17X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku17X.Name = "txtFhyo5_1Kingaku17X"
        Me.txtFhyo5_1Kingaku17X.ReadOnly = True
        Me.txtFhyo5_1Kingaku17X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku17X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku17X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17X.TabIndex = 79
        Me.txtFhyo5_1Kingaku17X.TabStop = False
        Me.txtFhyo5_1Kingaku17X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku17X.Value = Nothing
        '
        'txtFhyo5_1Kingaku16X
        '
        Me.txtFhyo5_1Kingaku16X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku16X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku16X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku16X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku16X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku16X.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku16X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku16X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku16X.Location = New System.Drawing.Point(181, 173)
        Me.txtFhyo5_1Kingaku16X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku16X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku16X.Name = "txtFhyo5_1Kingaku16X"
        Me.txtFhyo5_1Kingaku16X.ReadOnly = True
        Me.txtFhyo5_1Kingaku16X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku16X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku16X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku16X.TabIndex = 75
        Me.txtFhyo5_1Kingaku16X.TabStop = False
        Me.txtFhyo5_1Kingaku16X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku16X.Value = Nothing
        '
        'txtFhyo5_1Kingaku15X
        '
        Me.txtFhyo5_1Kingaku15X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku15X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku15X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku15X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku15X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku15X.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku15X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku15X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku15X.Location = New System.Drawing.Point(181, 132)
        Me.txtFhyo5_1Kingaku15X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku15X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku15X.Name = "txtFhyo5_1Kingaku15X"
        Me.txtFhyo5_1Kingaku15X.ReadOnly = True
        Me.txtFhyo5_1Kingaku15X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku15X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku15X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku15X.TabIndex = 71
        Me.txtFhyo5_1Kingaku15X.TabStop = False
        Me.txtFhyo5_1Kingaku15X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku15X.Value = Nothing
        '
        'txtFhyo5_1Kingaku14X
        '
        Me.txtFhyo5_1Kingaku14X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku14X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku14X.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku14X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku14X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku14X.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku14X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku14X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku14X.Location = New System.Drawing.Point(181, 91)
        Me.txtFhyo5_1Kingaku14X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku14X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku14X.Name = "txtFhyo5_1Kingaku14X"
        Me.txtFhyo5_1Kingaku14X.ReadOnly = True
        Me.txtFhyo5_1Kingaku14X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku14X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku14X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku14X.TabIndex = 67
        Me.txtFhyo5_1Kingaku14X.TabStop = False
        Me.txtFhyo5_1Kingaku14X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku14X.Value = Nothing
        '
        'txtFhyo5_1Kingaku19F
        '
        Me.txtFhyo5_1Kingaku19F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku19F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku19F.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku19F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo5_1Kingaku19F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19F.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku19F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19F.Location = New System.Drawing.Point(664, 295)
        Me.txtFhyo5_1Kingaku19F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku19F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku19F.Name = "txtFhyo5_1Kingaku19F"
        Me.txtFhyo5_1Kingaku19F.ReadOnly = True
        Me.txtFhyo5_1Kingaku19F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku19F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku19F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19F.TabIndex = 90
        Me.txtFhyo5_1Kingaku19F.TabStop = False
        Me.txtFhyo5_1Kingaku19F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku19F.Value = Nothing
        '
        'txtFhyo5_1Kingaku19E
        '
        Me.txtFhyo5_1Kingaku19E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo5_1Kingaku19E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku19E.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku19E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19E.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku19E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19E.Location = New System.Drawing.Point(503, 295)
        Me.txtFhyo5_1Kingaku19E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku19E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku19E.Name = "txtFhyo5_1Kingaku19E"
        Me.txtFhyo5_1Kingaku19E.ReadOnly = True
        Me.txtFhyo5_1Kingaku19E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku19E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku19E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19E.TabIndex = 89
        Me.txtFhyo5_1Kingaku19E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku19E.Value = Nothing
        '
        'txtFhyo5_1Kingaku19D
        '
        Me.txtFhyo5_1Kingaku19D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo5_1Kingaku19D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku19D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku19D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19D.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku19D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku19D.Location = New System.Drawing.Point(342, 295)
        Me.txtFhyo5_1Kingaku19D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku19D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku19D.Name = "txtFhyo5_1Kingaku19D"
        Me.txtFhyo5_1Kingaku19D.ReadOnly = True
        Me.txtFhyo5_1Kingaku19D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku19D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku19D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku19D.TabIndex = 88
        Me.txtFhyo5_1Kingaku19D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku19D.Value = Nothing
        '
        'lblFhyo5_1Kingaku19No
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku19No.Appearance = Appearance46
        Me.lblFhyo5_1Kingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblFhyo5_1Kingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFhyo5_1Kingaku19No.Location = New System.Drawing.Point(158, 289)
        Me.lblFhyo5_1Kingaku19No.Name = "lblFhyo5_1Kingaku19No"
        Me.lblFhyo5_1Kingaku19No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_1Kingaku19No.TabIndex = 1792
        Me.lblFhyo5_1Kingaku19No.Text = "⑲"
        '
        'lblFhyo5_1Kingaku19x2
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku19x2.Appearance = Appearance47
        Me.lblFhyo5_1Kingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblFhyo5_1Kingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFhyo5_1Kingaku19x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku19x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku19x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku19x2.Location = New System.Drawing.Point(25, 307)
        Me.lblFhyo5_1Kingaku19x2.Name = "lblFhyo5_1Kingaku19x2"
        Me.lblFhyo5_1Kingaku19x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku19x2.TabIndex = 1791
        Me.lblFhyo5_1Kingaku19x2.Text = "（不動産業）"
        '
        'lblFhyo5_1Kingaku19x1
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku19x1.Appearance = Appearance48
        Me.lblFhyo5_1Kingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblFhyo5_1Kingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFhyo5_1Kingaku19x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku19x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku19x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku19x1.Location = New System.Drawing.Point(25, 289)
        Me.lblFhyo5_1Kingaku19x1.Name = "lblFhyo5_1Kingaku19x1"
        Me.lblFhyo5_1Kingaku19x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku19x1.TabIndex = 1790
        Me.lblFhyo5_1Kingaku19x1.Text = "第六種事業"
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine115.Location = New System.Drawing.Point(24, 288)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine115.TabIndex = 1789
        Me.JalnorexLine115.TabStop = False
        '
        'txtFhyo5_1Kingaku18E
        '
        Me.txtFhyo5_1Kingaku18E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo5_1Kingaku18E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku18E.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku18E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18E.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku18E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18E.Location = New System.Drawing.Point(503, 255)
        Me.txtFhyo5_1Kingaku18E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku18E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku18E.Name = "txtFhyo5_1Kingaku18E"
        Me.txtFhyo5_1Kingaku18E.ReadOnly = True
        Me.txtFhyo5_1Kingaku18E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku18E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku18E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18E.TabIndex = 85
        Me.txtFhyo5_1Kingaku18E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku18E.Value = Nothing
        '
        'txtFhyo5_1Kingaku18D
        '
        Me.txtFhyo5_1Kingaku18D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo5_1Kingaku18D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku18D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku18D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18D.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku18D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18D.Location = New System.Drawing.Point(342, 255)
        Me.txtFhyo5_1Kingaku18D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku18D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku18D.Name = "txtFhyo5_1Kingaku18D"
        Me.txtFhyo5_1Kingaku18D.ReadOnly = True
        Me.txtFhyo5_1Kingaku18D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku18D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku18D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18D.TabIndex = 84
        Me.txtFhyo5_1Kingaku18D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku18D.Value = Nothing
        '
        'txtFhyo5_1Kingaku17E
        '
        Me.txtFhyo5_1Kingaku17E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo5_1Kingaku17E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku17E.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku17E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku17E.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku17E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku17E.Location = New System.Drawing.Point(503, 214)
        Me.txtFhyo5_1Kingaku17E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku17E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku17E.Name = "txtFhyo5_1Kingaku17E"
        Me.txtFhyo5_1Kingaku17E.ReadOnly = True
        Me.txtFhyo5_1Kingaku17E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku17E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku17E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17E.TabIndex = 81
        Me.txtFhyo5_1Kingaku17E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku17E.Value = Nothing
        '
        'txtFhyo5_1Kingaku17D
        '
        Me.txtFhyo5_1Kingaku17D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo5_1Kingaku17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku17D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtFhyo5_1Kingaku17D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku17D.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right,GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku17D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")

    End Sub

End Class
