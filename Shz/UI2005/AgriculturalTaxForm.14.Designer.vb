Partial Public Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNogyoKazei19A
        '
        With txtNogyoKazei19A
            .Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
            .Size = New System.Drawing.Size(138, 24)
            .Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .TabIndex = 97
            .TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        '
        'lblNogyoKazei19x2
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei19x2.Appearance = Appearance75
        Me.lblNogyoKazei19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei19x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei19x2.Location = New System.Drawing.Point(152, 912)
        Me.lblNogyoKazei19x2.Name = "lblNogyoKazei19x2"
        Me.lblNogyoKazei19x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei19x2.TabIndex = 1069
        Me.lblNogyoKazei19x2.Text = "⑲"
        '
        'lblNogyoKazei19x1
        '
        Appearance76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei19x1.Appearance = Appearance76
        Me.lblNogyoKazei19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei19x1.JustifyFull = True
        Me.lblNogyoKazei19x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei19x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei19x1.Location = New System.Drawing.Point(28, 912)
        Me.lblNogyoKazei19x1.Name = "lblNogyoKazei19x1"
        Me.lblNogyoKazei19x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei19x1.TabIndex = 1068
        Me.lblNogyoKazei19x1.Text = "農業共済掛金"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleRight
        Me.JalnorexLine60.Location = New System.Drawing.Point(317, 871)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine60.TabIndex = 1065
        Me.JalnorexLine60.TabStop = False
        '
        'txtNogyoKazei18C
        '
        Me.txtNogyoKazei18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18C.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei18C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei18C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei18C.Location = New System.Drawing.Point(462, 879)
        Me.txtNogyoKazei18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18C.Name = "txtNogyoKazei18C"
        Me.txtNogyoKazei18C.ReadOnly = True
        Me.txtNogyoKazei18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei18C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18C.TabIndex = 93
        Me.txtNogyoKazei18C.TabStop = False
        Me.txtNogyoKazei18C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei18C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei18C.Value = Nothing
        '
        'txtNogyoKazei18A
        '
        Me.txtNogyoKazei18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18A.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18A.Location = New System.Drawing.Point(176, 879)
        Me.txtNogyoKazei18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18A.Name = "txtNogyoKazei18A"
        Me.txtNogyoKazei18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei18A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18A.TabIndex = 92
        Me.txtNogyoKazei18A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei18A.Value = Nothing
        '
        'lblNogyoKazei18x2
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei18x2.Appearance = Appearance77
        Me.lblNogyoKazei18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei18x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei18x2.Location = New System.Drawing.Point(152, 871)
        Me.lblNogyoKazei18x2.Name = "lblNogyoKazei18x2"
        Me.lblNogyoKazei18x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei18x2.TabIndex = 1062
        Me.lblNogyoKazei18x2.Text = "⑱"
        '
        'lblNogyoKazei18x1
        '
        Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei18x1.Appearance = Appearance78
        Me.lblNogyoKazei18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei18x1.JustifyFull = True
        Me.lblNogyoKazei18x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei18x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei18x1.Location = New System.Drawing.Point(28, 871)
        Me.lblNogyoKazei18x1.Name = "lblNogyoKazei18x1"
        Me.lblNogyoKazei18x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei18x1.TabIndex = 1061
        Me.lblNogyoKazei18x1.Text = "作業用衣料費"
        '
        'txtNogyoKazei17E
        '
        Me.txtNogyoKazei17E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17E.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei17E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17E.Location = New System.Drawing.Point(748, 838)
        Me.txtNogyoKazei17E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17E.Name = "txtNogyoKazei17E"
        Me.txtNogyoKazei17E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei17E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17E.TabIndex = 90
        Me.txtNogyoKazei17E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei17E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei17E.Value = Nothing
        '
        'txtNogyoKazei17D
        '
        Me.txtNogyoKazei17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17D.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei17D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17D.Location = New System.Drawing.Point(606, 838)
        Me.txtNogyoKazei17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17D.Name = "txtNogyoKazei17D"
        Me.txtNogyoKazei17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei17D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17D.TabIndex = 89
        Me.txtNogyoKazei17D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei17D.Value = Nothing
        '
        'txtNogyoKazei17C
        '
        Me.txtNogyoKazei17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17C.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei17C.Location = New System.Drawing.Point(462, 838)
        Me.txtNogyoKazei17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17C.Name = "txtNogyoKazei17C"
        Me.txtNogyoKazei17C.ReadOnly = True
        Me.txtNogyoKazei17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei17C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17C.TabIndex = 88
        Me.txtNogyoKazei17C.TabStop = False
        Me.txtNogyoKazei17C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei17C.Value = Nothing
        '
        'txtNogyoKazei17A
        '
        Me.txtNogyoKazei17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17A.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17A.Location = New System.Drawing.Point(176, 838)
        Me.txtNogyoKazei17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17A.Name = "txtNogyoKazei17A"
        Me.txtNogyoKazei17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei17A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17A.TabIndex = 86
        Me.txtNogyoKazei17A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei17A.Value = Nothing
        '
        'lblNogyoKazei17x2
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei17x2.Appearance = Appearance79
        Me.lblNogyoKazei17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei17x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei17x2.Location = New System.Drawing.Point(152, 830)
        Me.lblNogyoKazei17x2.Name = "lblNogyoKazei17x2"
        Me.lblNogyoKazei17x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei17x2.TabIndex = 1055
        Me.lblNogyoKazei17x2.Text = "⑰"
        '
        'lblNogyoKazei17x1
        '
        Appearance80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei17x1.Appearance = Appearance80
        Me.lblNogyoKazei17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei17x1.JustifyFull = True
        Me.lblNogyoKazei17x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei17x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei17x1.Location = New System.Drawing.Point(28, 830)
        Me.lblNogyoKazei17x1.Name = "lblNogyoKazei17x1"
        Me.lblNogyoKazei17x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei17x1.TabIndex = 1054
        Me.lblNogyoKazei17x1.Text = "動力光熱費"
        '
        'txtNogyoKazei16E
        '
        Me.txtNogyoKazei16E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16E.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei16E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16E.Location = New System.Drawing.Point(748, 797)
        Me.txtNogyoKazei16E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16E.Name = "txtNogyoKazei16E"
        Me.txtNogyoKazei16E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei16E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei16E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16E.TabIndex = 84
        Me.txtNogyoKazei16E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei16E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei16E.Value = Nothing
        '
        'txtNogyoKazei16D
        '
        Me.txtNogyoKazei16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16D.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16D.Location = New System.Drawing.Point(606, 797)
        Me.txtNogyoKazei16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16D.Name = "txtNogyoKazei16D"
        Me.txtNogyoKazei16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei16D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16D.TabIndex = 83
        Me.txtNogyoKazei16D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei16D.Value = Nothing
        '
        'txtNogyoKazei16C
        '
        Me.txtNogyoKazei16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16C.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei16C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei16C.Location = New System.Drawing.Point(462, 797)
        Me.txtNogyoKazei16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16C.Name = "txtNogyoKazei16C"
        Me.txtNogyoKazei16C.ReadOnly = True
        Me.txtNogyoKazei16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei16C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16C.TabIndex = 82
        Me.txtNogyoKazei16C.TabStop = False
        Me.txtNogyoKazei16C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei16C.Value = Nothing
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleRight
        Me.JalnorexLine58.Location = New System.Drawing.Point(317, 789)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine58.TabIndex = 1050
        Me.JalnorexLine58.TabStop = False
        '
        'txtNogyoKazei16A
        '
        Me.txtNogyoKazei16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16A.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16A.Location = New System.Drawing.Point(176, 797)
        Me.txtNogyoKazei16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16A.Name = "txtNogyoKazei16A"
        Me.txtNogyoKazei16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei16A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16A.TabIndex = 81
        Me.txtNogyoKazei16A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei16A.Value = Nothing
        '
        'lblNogyoKazei16x2
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei16x2.Appearance = Appearance81
        Me.lblNogyoKazei16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei16x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei16x2.Location = New System.Drawing.Point(152, 789)
        Me.lblNogyoKazei16x2.Name = "lblNogyoKazei16x2"
        Me.lblNogyoKazei16x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei16x2.TabIndex = 1048
        Me.lblNogyoKazei16x2.Text = "⑯"
        '
        'lblNogyoKazei16x1
        '
        Appearance82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei16x1.Appearance = Appearance82
        Me.lblNogyoKazei16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei16x1.JustifyFull = True
        Me.lblNogyoKazei16x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei16x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei16x1.Location = New System.Drawing.Point(28, 789)
        Me.lblNogyoKazei16x1.Name = "lblNogyoKazei16x1"
        Me.lblNogyoKazei16x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei16x1.TabIndex = 1047
        Me.lblNogyoKazei16x1.Text = "修繕費"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleRight
        Me.JalnorexLine55.Location = New System.Drawing.Point(317, 748)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine55.TabIndex = 1044
        Me.JalnorexLine55.TabStop = False
        '
        'txtNogyoKazei15C
        '
        Me.txtNogyoKazei15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15C.ClearAction = GrapeCity.Win.Input.ClearAction.UserValue
        Me.txtNogyoKazei15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei15C.Location = New System.Drawing.Point(462, 756)
        Me.txtNogyoKazei15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15C.Name = "txtNogyoKazei15C"
        Me.txtNogyoKazei15C.ReadOnly = True
        Me.txtNogyoKazei15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei15C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15C.TabIndex = 77
    End Sub

End Class
