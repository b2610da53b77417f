Partial Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim Appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance593 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance594 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance595 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance596 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance597 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance598 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance599 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_1Kingaku17D.Location = New System.Drawing.Point(342, 214)
        Me.txtFhyo5_1Kingaku17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku17D.Name = "txtFhyo5_1Kingaku17D"
        Me.txtFhyo5_1Kingaku17D.ReadOnly = True
        Me.txtFhyo5_1Kingaku17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku17D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17D.TabIndex = 80
        Me.txtFhyo5_1Kingaku17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku17D.Value = Nothing
        '
        'txtFhyo5_1Kingaku16E
        '
        Me.txtFhyo5_1Kingaku16E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku16E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku16E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku16E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku16E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku16E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku16E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku16E.Location = New System.Drawing.Point(503, 173)
        Me.txtFhyo5_1Kingaku16E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku16E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku16E.Name = "txtFhyo5_1Kingaku16E"
        Me.txtFhyo5_1Kingaku16E.ReadOnly = True
        Me.txtFhyo5_1Kingaku16E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku16E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku16E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku16E.TabIndex = 77
        Me.txtFhyo5_1Kingaku16E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku16E.Value = Nothing
        '
        'txtFhyo5_1Kingaku16D
        '
        Me.txtFhyo5_1Kingaku16D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku16D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku16D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku16D.Location = New System.Drawing.Point(342, 173)
        Me.txtFhyo5_1Kingaku16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku16D.Name = "txtFhyo5_1Kingaku16D"
        Me.txtFhyo5_1Kingaku16D.ReadOnly = True
        Me.txtFhyo5_1Kingaku16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku16D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku16D.TabIndex = 76
        Me.txtFhyo5_1Kingaku16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku16D.Value = Nothing
        '
        'txtFhyo5_1Kingaku15E
        '
        Me.txtFhyo5_1Kingaku15E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku15E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku15E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku15E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku15E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku15E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku15E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku15E.Location = New System.Drawing.Point(503, 132)
        Me.txtFhyo5_1Kingaku15E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku15E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku15E.Name = "txtFhyo5_1Kingaku15E"
        Me.txtFhyo5_1Kingaku15E.ReadOnly = True
        Me.txtFhyo5_1Kingaku15E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku15E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku15E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku15E.TabIndex = 73
        Me.txtFhyo5_1Kingaku15E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku15E.Value = Nothing
        '
        'txtFhyo5_1Kingaku15D
        '
        Me.txtFhyo5_1Kingaku15D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku15D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku15D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku15D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku15D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku15D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku15D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku15D.Location = New System.Drawing.Point(342, 132)
        Me.txtFhyo5_1Kingaku15D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku15D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku15D.Name = "txtFhyo5_1Kingaku15D"
        Me.txtFhyo5_1Kingaku15D.ReadOnly = True
        Me.txtFhyo5_1Kingaku15D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku15D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku15D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku15D.TabIndex = 72
        Me.txtFhyo5_1Kingaku15D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku15D.Value = Nothing
        '
        'lblInput3Sub2KbnXUnit1
        '
        Me.lblInput3Sub2KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnXUnit1.Location = New System.Drawing.Point(324, 45)
        Me.lblInput3Sub2KbnXUnit1.Name = "lblInput3Sub2KbnXUnit1"
        Me.lblInput3Sub2KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnXUnit1.TabIndex = 1788
        Me.lblInput3Sub2KbnXUnit1.Text = "円"
        '
        'lblInput3Sub2KbnDUnit1
        '
        Me.lblInput3Sub2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnDUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput3Sub2KbnDUnit1.Name = "lblInput3Sub2KbnDUnit1"
        Me.lblInput3Sub2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnDUnit1.TabIndex = 1787
        Me.lblInput3Sub2KbnDUnit1.Text = "円"
        '
        'lblInput3Sub2KbnEUnit1
        '
        Me.lblInput3Sub2KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnEUnit1.Location = New System.Drawing.Point(646, 45)
        Me.lblInput3Sub2KbnEUnit1.Name = "lblInput3Sub2KbnEUnit1"
        Me.lblInput3Sub2KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnEUnit1.TabIndex = 1786
        Me.lblInput3Sub2KbnEUnit1.Text = "円"
        '
        'lblInput3Sub2KbnFUnit1
        '
        Me.lblInput3Sub2KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnFUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput3Sub2KbnFUnit1.Name = "lblInput3Sub2KbnFUnit1"
        Me.lblInput3Sub2KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnFUnit1.TabIndex = 1785
        Me.lblInput3Sub2KbnFUnit1.Text = "円"
        '
        'txtFhyo5_1Kingaku14E
        '
        Me.txtFhyo5_1Kingaku14E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku14E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku14E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku14E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku14E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku14E.Location = New System.Drawing.Point(503, 91)
        Me.txtFhyo5_1Kingaku14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku14E.Name = "txtFhyo5_1Kingaku14E"
        Me.txtFhyo5_1Kingaku14E.ReadOnly = True
        Me.txtFhyo5_1Kingaku14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku14E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku14E.TabIndex = 69
        Me.txtFhyo5_1Kingaku14E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku14E.Value = Nothing
        '
        'txtFhyo5_1Kingaku14D
        '
        Me.txtFhyo5_1Kingaku14D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku14D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku14D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku14D.Location = New System.Drawing.Point(342, 91)
        Me.txtFhyo5_1Kingaku14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku14D.Name = "txtFhyo5_1Kingaku14D"
        Me.txtFhyo5_1Kingaku14D.ReadOnly = True
        Me.txtFhyo5_1Kingaku14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku14D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku14D.TabIndex = 68
        Me.txtFhyo5_1Kingaku14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku14D.Value = Nothing
        '
        'txtFhyo5_1Kingaku13X
        '
        Me.txtFhyo5_1Kingaku13X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku13X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku13X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku13X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku13X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku13X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku13X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku13X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku13X.Location = New System.Drawing.Point(181, 57)
        Me.txtFhyo5_1Kingaku13X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku13X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku13X.Name = "txtFhyo5_1Kingaku13X"
        Me.txtFhyo5_1Kingaku13X.ReadOnly = True
        Me.txtFhyo5_1Kingaku13X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku13X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku13X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku13X.TabIndex = 63
        Me.txtFhyo5_1Kingaku13X.TabStop = False
        Me.txtFhyo5_1Kingaku13X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku13X.Value = Nothing
        '
        'lblFhyo5_1Kingaku18x1
        '
        Appearance592.TextHAlignAsString = "Center"
        Appearance592.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku18x1.Appearance = Appearance592
        Me.lblFhyo5_1Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku18x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku18x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku18x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku18x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_1Kingaku18x1.Name = "lblFhyo5_1Kingaku18x1"
        Me.lblFhyo5_1Kingaku18x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku18x1.TabIndex = 43
        Me.lblFhyo5_1Kingaku18x1.Text = "第五種事業"
        '
        'lblFhyo5_1Kingaku18x2
        '
        Appearance593.TextHAlignAsString = "Center"
        Appearance593.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku18x2.Appearance = Appearance593
        Me.lblFhyo5_1Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku18x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku18x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku18x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku18x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_1Kingaku18x2.Name = "lblFhyo5_1Kingaku18x2"
        Me.lblFhyo5_1Kingaku18x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku18x2.TabIndex = 44
        Me.lblFhyo5_1Kingaku18x2.Text = "（サービス業等）"
        '
        'lblFhyo5_1Kingaku18No
        '
        Appearance594.TextHAlignAsString = "Center"
        Appearance594.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku18No.Appearance = Appearance594
        Me.lblFhyo5_1Kingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku18No.Location = New System.Drawing.Point(158, 248)
        Me.lblFhyo5_1Kingaku18No.Name = "lblFhyo5_1Kingaku18No"
        Me.lblFhyo5_1Kingaku18No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_1Kingaku18No.TabIndex = 45
        Me.lblFhyo5_1Kingaku18No.Text = "⑱"
        '
        'lblFhyo5_1Kingaku17x1
        '
        Appearance595.TextHAlignAsString = "Center"
        Appearance595.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku17x1.Appearance = Appearance595
        Me.lblFhyo5_1Kingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku17x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku17x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku17x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku17x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_1Kingaku17x1.Name = "lblFhyo5_1Kingaku17x1"
        Me.lblFhyo5_1Kingaku17x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku17x1.TabIndex = 36
        Me.lblFhyo5_1Kingaku17x1.Text = "第四種事業"
        '
        'lblFhyo5_1Kingaku17x2
        '
        Appearance596.TextHAlignAsString = "Center"
        Appearance596.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku17x2.Appearance = Appearance596
        Me.lblFhyo5_1Kingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku17x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku17x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku17x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku17x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_1Kingaku17x2.Name = "lblFhyo5_1Kingaku17x2"
        Me.lblFhyo5_1Kingaku17x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku17x2.TabIndex = 37
        Me.lblFhyo5_1Kingaku17x2.Text = "（その他）"
        '
        'lblFhyo5_1Kingaku17No
        '
        Appearance597.TextHAlignAsString = "Center"
        Appearance597.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku17No.Appearance = Appearance597
        Me.lblFhyo5_1Kingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku17No.Location = New System.Drawing.Point(158, 207)
        Me.lblFhyo5_1Kingaku17No.Name = "lblFhyo5_1Kingaku17No"
        Me.lblFhyo5_1Kingaku17No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_1Kingaku17No.TabIndex = 38
        Me.lblFhyo5_1Kingaku17No.Text = "⑰"
        '
        'txtFhyo5_1Kingaku18F
        '
        Me.txtFhyo5_1Kingaku18F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku18F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku18F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku18F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku18F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku18F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku18F.Location = New System.Drawing.Point(664, 255)
        Me.txtFhyo5_1Kingaku18F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku18F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku18F.Name = "txtFhyo5_1Kingaku18F"
        Me.txtFhyo5_1Kingaku18F.ReadOnly = True
        Me.txtFhyo5_1Kingaku18F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku18F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku18F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku18F.TabIndex = 86
        Me.txtFhyo5_1Kingaku18F.TabStop = False
        Me.txtFhyo5_1Kingaku18F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku18F.Value = Nothing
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
        'txtFhyo5_1Kingaku17F
        '
        Me.txtFhyo5_1Kingaku17F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku17F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku17F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_1Kingaku17F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku17F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku17F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku17F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku17F.Location = New System.Drawing.Point(664, 214)
        Me.txtFhyo5_1Kingaku17F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku17F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku17F.Name = "txtFhyo5_1Kingaku17F"
        Me.txtFhyo5_1Kingaku17F.ReadOnly = True
        Me.txtFhyo5_1Kingaku17F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku17F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku17F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku17F.TabIndex = 82
        Me.txtFhyo5_1Kingaku17F.TabStop = False
        Me.txtFhyo5_1Kingaku17F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku17F.Value = Nothing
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
        'lblFhyo5_1Kingaku16x1
        '
        Appearance598.TextHAlignAsString = "Center"
        Appearance598.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku16x1.Appearance = Appearance598
        Me.lblFhyo5_1Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku16x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku16x1.Location = New System.Drawing.Point(25, 168)
        Me.lblFhyo5_1Kingaku16x1.Name = "lblFhyo5_1Kingaku16x1"
        Me.lblFhyo5_1Kingaku16x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_1Kingaku16x1.TabIndex = 29
        Me.lblFhyo5_1Kingaku16x1.Text = "第三種事業"
        '
        'lblFhyo5_1Kingaku16x2
        '
        Appearance599.TextHAlignAsString = "Center"
        Appearance599.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku16x2.Appearance = Appearance599
        Me.lblFhyo5_1Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
