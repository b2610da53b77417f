Partial Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_2Kingaku16A
        '
        Me.txtFhyo5_2Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku16A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16A.Location = New System.Drawing.Point(181, 173)
        Me.txtFhyo5_2Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku16A.Name = "txtFhyo5_2Kingaku16A"
        Me.txtFhyo5_2Kingaku16A.ReadOnly = True
        Me.txtFhyo5_2Kingaku16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku16A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16A.TabIndex = 69
        Me.txtFhyo5_2Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku16A.Value = Nothing
        '
        'txtFhyo5_2Kingaku15C
        '
        Me.txtFhyo5_2Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15C.Location = New System.Drawing.Point(503, 132)
        Me.txtFhyo5_2Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku15C.Name = "txtFhyo5_2Kingaku15C"
        Me.txtFhyo5_2Kingaku15C.ReadOnly = True
        Me.txtFhyo5_2Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku15C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15C.TabIndex = 67
        Me.txtFhyo5_2Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15C.Value = Nothing
        '
        'txtFhyo5_2Kingaku15B
        '
        Me.txtFhyo5_2Kingaku15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku15B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku15B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15B.Location = New System.Drawing.Point(342, 132)
        Me.txtFhyo5_2Kingaku15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku15B.Name = "txtFhyo5_2Kingaku15B"
        Me.txtFhyo5_2Kingaku15B.ReadOnly = True
        Me.txtFhyo5_2Kingaku15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku15B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15B.TabIndex = 66
        Me.txtFhyo5_2Kingaku15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15B.Value = Nothing
        '
        'txtFhyo5_2Kingaku15A
        '
        Me.txtFhyo5_2Kingaku15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku15A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15A.Location = New System.Drawing.Point(181, 132)
        Me.txtFhyo5_2Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku15A.Name = "txtFhyo5_2Kingaku15A"
        Me.txtFhyo5_2Kingaku15A.ReadOnly = True
        Me.txtFhyo5_2Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku15A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15A.TabIndex = 65
        Me.txtFhyo5_2Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15A.Value = Nothing
        '
        'lblInput3Sub2KbnAUnit1
        '
        Me.lblInput3Sub2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnAUnit1.Location = New System.Drawing.Point(324, 45)
        Me.lblInput3Sub2KbnAUnit1.Name = "lblInput3Sub2KbnAUnit1"
        Me.lblInput3Sub2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnAUnit1.TabIndex = 1788
        Me.lblInput3Sub2KbnAUnit1.Text = "円"
        '
        'lblInput3Sub2KbnBUnit1
        '
        Me.lblInput3Sub2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnBUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput3Sub2KbnBUnit1.Name = "lblInput3Sub2KbnBUnit1"
        Me.lblInput3Sub2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnBUnit1.TabIndex = 1787
        Me.lblInput3Sub2KbnBUnit1.Text = "円"
        '
        'lblInput3Sub2KbnCUnit1
        '
        Me.lblInput3Sub2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnCUnit1.Location = New System.Drawing.Point(646, 45)
        Me.lblInput3Sub2KbnCUnit1.Name = "lblInput3Sub2KbnCUnit1"
        Me.lblInput3Sub2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnCUnit1.TabIndex = 1786
        Me.lblInput3Sub2KbnCUnit1.Text = "円"
        '
        'lblInput3Sub2KbnXUnit1
        '
        Me.lblInput3Sub2KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnXUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput3Sub2KbnXUnit1.Name = "lblInput3Sub2KbnXUnit1"
        Me.lblInput3Sub2KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnXUnit1.TabIndex = 1785
        Me.lblInput3Sub2KbnXUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku14C
        '
        Me.txtFhyo5_2Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14C.Location = New System.Drawing.Point(503, 91)
        Me.txtFhyo5_2Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14C.Name = "txtFhyo5_2Kingaku14C"
        Me.txtFhyo5_2Kingaku14C.ReadOnly = True
        Me.txtFhyo5_2Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku14C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14C.TabIndex = 63
        Me.txtFhyo5_2Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14C.Value = Nothing
        '
        'txtFhyo5_2Kingaku14B
        '
        Me.txtFhyo5_2Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14B.Location = New System.Drawing.Point(342, 91)
        Me.txtFhyo5_2Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14B.Name = "txtFhyo5_2Kingaku14B"
        Me.txtFhyo5_2Kingaku14B.ReadOnly = True
        Me.txtFhyo5_2Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku14B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14B.TabIndex = 62
        Me.txtFhyo5_2Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14B.Value = Nothing
        '
        'txtFhyo5_2Kingaku14A
        '
        Me.txtFhyo5_2Kingaku14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14A.Location = New System.Drawing.Point(181, 91)
        Me.txtFhyo5_2Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14A.Name = "txtFhyo5_2Kingaku14A"
        Me.txtFhyo5_2Kingaku14A.ReadOnly = True
        Me.txtFhyo5_2Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku14A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14A.TabIndex = 61
        Me.txtFhyo5_2Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14A.Value = Nothing
        '
        'txtFhyo5_2Kingaku13A
        '
        Me.txtFhyo5_2Kingaku13A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku13A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13A.Location = New System.Drawing.Point(181, 57)
        Me.txtFhyo5_2Kingaku13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13A.Name = "txtFhyo5_2Kingaku13A"
        Me.txtFhyo5_2Kingaku13A.ReadOnly = True
        Me.txtFhyo5_2Kingaku13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku13A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13A.TabIndex = 57
        Me.txtFhyo5_2Kingaku13A.TabStop = False
        Me.txtFhyo5_2Kingaku13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13A.Value = Nothing
        '
        'lblFhyo5_2Kingaku18x1
        '
        appearance160.TextHAlignAsString = "Center"
        appearance160.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku18x1.Appearance = appearance160
        Me.lblFhyo5_2Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku18x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku18x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku18x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku18x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_2Kingaku18x1.Name = "lblFhyo5_2Kingaku18x1"
        Me.lblFhyo5_2Kingaku18x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku18x1.TabIndex = 43
        Me.lblFhyo5_2Kingaku18x1.Text = "第五種事業"
        '
        'lblFhyo5_2Kingaku18x2
        '
        appearance161.TextHAlignAsString = "Center"
        appearance161.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku18x2.Appearance = appearance161
        Me.lblFhyo5_2Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku18x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku18x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku18x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku18x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_2Kingaku18x2.Name = "lblFhyo5_2Kingaku18x2"
        Me.lblFhyo5_2Kingaku18x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku18x2.TabIndex = 44
        Me.lblFhyo5_2Kingaku18x2.Text = "（サービス業等）"
        '
        'lblFhyo5_2Kingaku18No
        '
        appearance162.TextHAlignAsString = "Center"
        appearance162.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku18No.Appearance = appearance162
        Me.lblFhyo5_2Kingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku18No.Location = New System.Drawing.Point(158, 248)
        Me.lblFhyo5_2Kingaku18No.Name = "lblFhyo5_2Kingaku18No"
        Me.lblFhyo5_2Kingaku18No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku18No.TabIndex = 45
        Me.lblFhyo5_2Kingaku18No.Text = "⑱"
        '
        'lblFhyo5_2Kingaku17x1
        '
        appearance163.TextHAlignAsString = "Center"
        appearance163.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku17x1.Appearance = appearance163
        Me.lblFhyo5_2Kingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku17x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku17x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku17x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku17x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_2Kingaku17x1.Name = "lblFhyo5_2Kingaku17x1"
        Me.lblFhyo5_2Kingaku17x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku17x1.TabIndex = 36
        Me.lblFhyo5_2Kingaku17x1.Text = "第四種事業"
        '
        'lblFhyo5_2Kingaku17x2
        '
        appearance164.TextHAlignAsString = "Center"
        appearance164.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku17x2.Appearance = appearance164
        Me.lblFhyo5_2Kingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku17x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku17x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku17x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku17x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_2Kingaku17x2.Name = "lblFhyo5_2Kingaku17x2"
        Me.lblFhyo5_2Kingaku17x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku17x2.TabIndex = 37
        Me.lblFhyo5_2Kingaku17x2.Text = "（その他）"
        '
        'lblFhyo5_2Kingaku17No
        '
        appearance165.TextHAlignAsString = "Center"
        appearance165.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku17No.Appearance = appearance165
        Me.lblFhyo5_2Kingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku17No.Location = New System.Drawing.Point(158, 207)
        Me.lblFhyo5_2Kingaku17No.Name = "lblFhyo5_2Kingaku17No"
        Me.lblFhyo5_2Kingaku17No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku17No.TabIndex = 38
        Me.lblFhyo5_2Kingaku17No.Text = "⑰"
        '
        'txtFhyo5_2Kingaku18X
        '
        Me.txtFhyo5_2Kingaku18X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku18X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku18X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku18X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18X.Location = New System.Drawing.Point(664, 255)
        Me.txtFhyo5_2Kingaku18X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18X.Name = "txtFhyo5_2Kingaku18X"
        Me.txtFhyo5_2Kingaku18X.ReadOnly = True
        Me.txtFhyo5_2Kingaku18X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku18X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku18X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18X.TabIndex = 80
        Me.txtFhyo5_2Kingaku18X.TabStop = False
        Me.txtFhyo5_2Kingaku18X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku18X.Value = Nothing
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(24, 247)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine42.TabIndex = 100
        Me.JalnorexLine42.TabStop = False
        '
        'txtFhyo5_2Kingaku17X
        '
        Me.txtFhyo5_2Kingaku17X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku17X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku17X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku17X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17X.Location = New System.Drawing.Point(664, 214)
        Me.txtFhyo5_2Kingaku17X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17X.Name = "txtFhyo5_2Kingaku17X"
        Me.txtFhyo5_2Kingaku17X.ReadOnly = True
        Me.txtFhyo5_2Kingaku17X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Ignore, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtFhyo5_2Kingaku17X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17X.TabIndex = 76
        Me.txtFhyo5_2Kingaku17X.TabStop = False
        Me.txtFhyo5_2Kingaku17X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17X.Value = Nothing
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(25, 206)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine43.TabIndex = 96
        Me.JalnorexLine43.TabStop = False
        '
        'lblFhyo5_2Kingaku16x1
        '
        appearance166.TextHAlignAsString = "Center"
        appearance166.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku16x1.Appearance = appearance166
        Me.lblFhyo5_2Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku16x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku16x1.JustifyPaddingRight = 1
    End Sub

End Class
