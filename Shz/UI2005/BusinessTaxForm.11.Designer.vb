Partial Class frmShzVR060KazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディター を使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'BusinessTaxAmount18B
        '
        Me.BusinessTaxAmount18B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount18B.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount18B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BusinessTaxAmount18B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.BusinessTaxAmount18B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount18B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount18B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.BusinessTaxAmount18B.Location = New System.Drawing.Point(319, 759)
        Me.BusinessTaxAmount18B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount18B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount18B.Name = "txtJigyoKazei18B"
        Me.BusinessTaxAmount18B.ReadOnly = True
        Me.BusinessTaxAmount18B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.BusinessTaxAmount18B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount18B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount18B.TabIndex = 70
        Me.BusinessTaxAmount18B.TabStop = False
        Me.BusinessTaxAmount18B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount18B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.BusinessTaxAmount18B.Value = Nothing
        '
        'BusinessTaxAmount18A
        '
        Me.BusinessTaxAmount18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount18A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount18A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount18A.Location = New System.Drawing.Point(176, 759)
        Me.BusinessTaxAmount18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount18A.Name = "txtJigyoKazei18A"
        Me.BusinessTaxAmount18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.BusinessTaxAmount18A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount18A.TabIndex = 69
        Me.BusinessTaxAmount18A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.BusinessTaxAmount18A.Value = Nothing
        '
        'BusinessTaxLabel18x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel18x2.Appearance = Appearance2
        Me.BusinessTaxLabel18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel18x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel18x2.Location = New System.Drawing.Point(152, 751)
        Me.BusinessTaxLabel18x2.Name = "lblJigyoKazei18x2"
        Me.BusinessTaxLabel18x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel18x2.TabIndex = 1062
        Me.BusinessTaxLabel18x2.Text = "⑱"
        '
        'BusinessTaxLabel18x1
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance1.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel18x1.Appearance = Appearance1
        Me.BusinessTaxLabel18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel18x1.JustifyFull = True
        Me.BusinessTaxLabel18x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel18x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel18x1.Location = New System.Drawing.Point(28, 751)
        Me.BusinessTaxLabel18x1.Name = "lblJigyoKazei18x1"
        Me.BusinessTaxLabel18x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel18x1.TabIndex = 1061
        Me.BusinessTaxLabel18x1.Text = "減価償却費"
        '
        'txtJigyoKazei17E
        '
        Me.txtJigyoKazei17E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei17E.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei17E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei17E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei17E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17E.Location = New System.Drawing.Point(748, 718)
        Me.txtJigyoKazei17E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei17E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei17E.Name = "txtJigyoKazei17E"
        Me.txtJigyoKazei17E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei17E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei17E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei17E.TabIndex = 66
        Me.txtJigyoKazei17E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei17E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei17E.Value = Nothing
        '
        'txtJigyoKazei17D
        '
        Me.txtJigyoKazei17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei17D.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei17D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei17D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei17D.Location = New System.Drawing.Point(606, 718)
        Me.txtJigyoKazei17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei17D.Name = "txtJigyoKazei17D"
        Me.txtJigyoKazei17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei17D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei17D.TabIndex = 65
        Me.txtJigyoKazei17D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei17D.Value = Nothing
        '
        'txtJigyoKazei17C
        '
        Me.txtJigyoKazei17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei17C.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei17C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei17C.Location = New System.Drawing.Point(462, 718)
        Me.txtJigyoKazei17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei17C.Name = "txtJigyoKazei17C"
        Me.txtJigyoKazei17C.ReadOnly = True
        Me.txtJigyoKazei17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei17C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei17C.TabIndex = 64
        Me.txtJigyoKazei17C.TabStop = False
        Me.txtJigyoKazei17C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei17C.Value = Nothing
        '
        'BusinessTaxAmount17A
        '
        Me.BusinessTaxAmount17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount17A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount17A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount17A.Location = New System.Drawing.Point(176, 718)
        Me.BusinessTaxAmount17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount17A.Name = "txtJigyoKazei17A"
        Me.BusinessTaxAmount17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.BusinessTaxAmount17A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount17A.TabIndex = 63
        Me.BusinessTaxAmount17A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.BusinessTaxAmount17A.Value = Nothing
        '
        'BusinessTaxLabel17x2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel17x2.Appearance = Appearance11
        Me.BusinessTaxLabel17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel17x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel17x2.Location = New System.Drawing.Point(152, 710)
        Me.BusinessTaxLabel17x2.Name = "lblJigyoKazei17x2"
        Me.BusinessTaxLabel17x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel17x2.TabIndex = 1055
        Me.BusinessTaxLabel17x2.Text = "⑰"
        '
        'BusinessTaxLabel17x1
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance12.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel17x1.Appearance = Appearance12
        Me.BusinessTaxLabel17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel17x1.JustifyFull = True
        Me.BusinessTaxLabel17x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel17x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel17x1.Location = New System.Drawing.Point(28, 710)
        Me.BusinessTaxLabel17x1.Name = "lblJigyoKazei17x1"
        Me.BusinessTaxLabel17x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel17x1.TabIndex = 1054
        Me.BusinessTaxLabel17x1.Text = "消耗品費"
        '
        'txtJigyoKazei16C
        '
        Me.txtJigyoKazei16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei16C.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei16C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei16C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei16C.Location = New System.Drawing.Point(462, 677)
        Me.txtJigyoKazei16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei16C.Name = "txtJigyoKazei16C"
        Me.txtJigyoKazei16C.ReadOnly = True
        Me.txtJigyoKazei16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei16C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei16C.TabIndex = 60
        Me.txtJigyoKazei16C.TabStop = False
        Me.txtJigyoKazei16C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei16C.Value = Nothing
        '
        'BusinessTaxAmount16A
        '
        Me.BusinessTaxAmount16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount16A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount16A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount16A.Location = New System.Drawing.Point(176, 677)
        Me.BusinessTaxAmount16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount16A.Name = "txtJigyoKazei16A"
        Me.BusinessTaxAmount16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.BusinessTaxAmount16A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount16A.TabIndex = 59
        Me.BusinessTaxAmount16A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.BusinessTaxAmount16A.Value = Nothing
        '
        'BusinessTaxLabel16x2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel16x2.Appearance = Appearance13
        Me.BusinessTaxLabel16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel16x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel16x2.Location = New System.Drawing.Point(152, 669)
        Me.BusinessTaxLabel16x2.Name = "lblJigyoKazei16x2"
        Me.BusinessTaxLabel16x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel16x2.TabIndex = 1048
        Me.BusinessTaxLabel16x2.Text = "⑯"
        '
        'BusinessTaxLabel16x1
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance14.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel16x1.Appearance = Appearance14
        Me.BusinessTaxLabel16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel16x1.JustifyFull = True
        Me.BusinessTaxLabel16x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel16x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel16x1.Location = New System.Drawing.Point(28, 669)
        Me.BusinessTaxLabel16x1.Name = "lblJigyoKazei16x1"
        Me.BusinessTaxLabel16x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel16x1.TabIndex = 1047
        Me.BusinessTaxLabel16x1.Text = "修繕費"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VLeftT
        Me.JalnorexLine57.Location = New System.Drawing.Point(746, 628)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(142, 83)
        Me.JalnorexLine57.TabIndex = 1046
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VLeftT
        Me.JalnorexLine56.Location = New System.Drawing.Point(604, 628)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(141, 83)
        Me.JalnorexLine56.TabIndex = 1045
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VLeftT
        Me.JalnorexLine55.Location = New System.Drawing.Point(460, 628)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine55.TabIndex = 1044
        Me.JalnorexLine55.TabStop = False
        '
        'BusinessTaxAmount15B
        '
        Me.BusinessTaxAmount15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BusinessTaxAmount15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount15B.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount15B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BusinessTaxAmount15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.BusinessTaxAmount15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount15B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.BusinessTaxAmount15B.Location = New System.Drawing.Point(319, 636)
        Me.BusinessTaxAmount15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount15B.Name = "txtJigyoKazei15B"
        Me.BusinessTaxAmount15B.ReadOnly = True
        Me.BusinessTaxAmount15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.BusinessTaxAmount15B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount15B.TabIndex = 58
        Me.BusinessTaxAmount15B.TabStop = False
        Me.BusinessTaxAmount15B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.BusinessTaxAmount15B.Value = Nothing
        '
        'BusinessTaxAmount15A
        '
        Me.BusinessTaxAmount15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount15A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount15A.Location = New System.Drawing.Point(176, 636)
        Me.BusinessTaxAmount15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount15A.Name = "txtJigyoKazei15A"
        Me.BusinessTaxAmount15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.BusinessTaxAmount15A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount15A.TabIndex = 57
        Me.BusinessTaxAmount15A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.BusinessTaxAmount15A.Value = Nothing
        '
        'BusinessTaxLabel15x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel15x2.Appearance = Appearance3
        Me.BusinessTaxLabel15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel15x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel15x2.Location = New System.Drawing.Point(152, 628)
        Me.BusinessTaxLabel15x2.Name = "lblJigyoKazei15x2"
        Me.BusinessTaxLabel15x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel15x2.TabIndex = 1041
        Me.BusinessTaxLabel15x2.Text = "⑮"
        '
        'BusinessTaxLabel15x1
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance4.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel15x1.Appearance = Appearance4
        Me.BusinessTaxLabel15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel15x1.JustifyFull = True
        Me.BusinessTaxLabel15x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel15x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel15x1.Location = New System.Drawing.Point(28, 628)
        Me.BusinessTaxLabel15x1.Name = "lblJigyoKazei15x1"
        Me.BusinessTaxLabel15x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel15x1.TabIndex = 1040
        Me.BusinessTaxLabel15x1.Text = "損害保険料"
        '
        'txtJigyoKazei14E
        '
        Me.txtJigyoKazei14E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14E.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14E.Location = New System.Drawing.Point(748, 595)
        Me.txtJigyoKazei14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14E.Name = "txtJigyoKazei14E"
        Me.txtJigyoKazei14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei14E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14E.TabIndex = 54
        Me.txtJigyoKazei14E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei14E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei14E.Value = Nothing
        '
        'txtJigyoKazei14D
        '
        Me.txtJigyoKazei14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14D.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14D.Location = New System.Drawing.Point(606, 595)
        Me.txtJigyoKazei14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14D.Name = "txtJigyoKazei14D"
        Me.txtJigyoKazei14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
