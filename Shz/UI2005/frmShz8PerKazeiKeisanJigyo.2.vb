Partial Public Class frmShz8PerKazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtJigyoKazei32A
        '
        txtJigyoKazei32A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei32A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtJigyoKazei32A.Location = New System.Drawing.Point(176, 1346)
        txtJigyoKazei32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei32A.Name = "txtJigyoKazei32A"
        txtJigyoKazei32A.ReadOnly = True
        txtJigyoKazei32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei32A.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei32A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei32A.TabIndex = 126
        txtJigyoKazei32A.TabStop = False
        txtJigyoKazei32A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei32A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei32A.Value = Nothing
        '
        'lblJigyoKazei32x3
        '
        lblJigyoKazei32x3.BackColor = System.Drawing.SystemColors.Control
        lblJigyoKazei32x3.ForeColor = System.Drawing.SystemColors.WindowText
        lblJigyoKazei32x3.IsEllipse = True
        lblJigyoKazei32x3.Location = New System.Drawing.Point(156, 1352)
        lblJigyoKazei32x3.Name = "lblJigyoKazei32x3"
        lblJigyoKazei32x3.Size = New System.Drawing.Size(13, 13)
        lblJigyoKazei32x3.TabIndex = 1183
        lblJigyoKazei32x3.TabStop = False
        lblJigyoKazei32x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei32x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        lblJigyoKazei32x2.Appearance = Appearance1
        lblJigyoKazei32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblJigyoKazei32x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJigyoKazei32x2.Location = New System.Drawing.Point(152, 1338)
        lblJigyoKazei32x2.Name = "lblJigyoKazei32x2"
        lblJigyoKazei32x2.Size = New System.Drawing.Size(21, 40)
        lblJigyoKazei32x2.TabIndex = 1182
        lblJigyoKazei32x2.Text = "32"
        '
        'lblJigyoKazei32x1
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        lblJigyoKazei32x1.Appearance = Appearance14
        lblJigyoKazei32x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJigyoKazei32x1.JustifyPaddingLeft = 2
        lblJigyoKazei32x1.JustifyPaddingRight = 2
        lblJigyoKazei32x1.Location = New System.Drawing.Point(28, 1338)
        lblJigyoKazei32x1.Name = "lblJigyoKazei32x1"
        lblJigyoKazei32x1.Size = New System.Drawing.Size(123, 40)
        lblJigyoKazei32x1.TabIndex = 1181
        lblJigyoKazei32x1.Text = "計"
        '
        'txtJigyoKazei31E
        '
        txtJigyoKazei31E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei31E.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei31E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei31E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31E.Location = New System.Drawing.Point(748, 1305)
        txtJigyoKazei31E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei31E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei31E.Name = "txtJigyoKazei31E"
        txtJigyoKazei31E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei31E.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei31E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31E.TabIndex = 125
        txtJigyoKazei31E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei31E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei31E.Value = Nothing
        '
        'txtJigyoKazei31D
        '
        txtJigyoKazei31D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei31D.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei31D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei31D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31D.Location = New System.Drawing.Point(605, 1305)
        txtJigyoKazei31D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei31D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei31D.Name = "txtJigyoKazei31D"
        txtJigyoKazei31D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei31D.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei31D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31D.TabIndex = 124
        txtJigyoKazei31D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei31D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei31D.Value = Nothing
        '
        'txtJigyoKazei31C
        '
        txtJigyoKazei31C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtJigyoKazei31C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei31C.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei31C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtJigyoKazei31C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtJigyoKazei31C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei31C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtJigyoKazei31C.Location = New System.Drawing.Point(462, 1305)
        txtJigyoKazei31C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei31C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei31C.Name = "txtJigyoKazei31C"
        txtJigyoKazei31C.ReadOnly = True
        txtJigyoKazei31C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei31C.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei31C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31C.TabIndex = 123
        txtJigyoKazei31C.TabStop = False
        txtJigyoKazei31C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei31C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei31C.Value = Nothing
        '
        'txtJigyoKazei31B
        '
        txtJigyoKazei31B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei31B.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei31B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei31B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31B.Location = New System.Drawing.Point(319, 1305)
        txtJigyoKazei31B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei31B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei31B.Name = "txtJigyoKazei31B"
        txtJigyoKazei31B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei31B.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei31B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31B.TabIndex = 122
        txtJigyoKazei31B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei31B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei31B.Value = Nothing
        '
        'txtJigyoKazei31A
        '
        txtJigyoKazei31A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei31A.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei31A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei31A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei31A.Location = New System.Drawing.Point(176, 1305)
        txtJigyoKazei31A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei31A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei31A.Name = "txtJigyoKazei31A"
        txtJigyoKazei31A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei31A.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei31A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei31A.TabIndex = 121
        txtJigyoKazei31A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei31A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei31A.Value = Nothing
        '
        'lblJigyoKazei31x3
        '
        lblJigyoKazei31x3.BackColor = System.Drawing.SystemColors.Control
        lblJigyoKazei31x3.ForeColor = System.Drawing.SystemColors.WindowText
        lblJigyoKazei31x3.IsEllipse = True
        lblJigyoKazei31x3.Location = New System.Drawing.Point(156, 1311)
        lblJigyoKazei31x3.Name = "lblJigyoKazei31x3"
        lblJigyoKazei31x3.Size = New System.Drawing.Size(13, 13)
        lblJigyoKazei31x3.TabIndex = 1175
        lblJigyoKazei31x3.TabStop = False
        lblJigyoKazei31x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei31x2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        lblJigyoKazei31x2.Appearance = Appearance15
        lblJigyoKazei31x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblJigyoKazei31x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJigyoKazei31x2.Location = New System.Drawing.Point(152, 1297)
        lblJigyoKazei31x2.Name = "lblJigyoKazei31x2"
        lblJigyoKazei31x2.Size = New System.Drawing.Size(21, 40)
        lblJigyoKazei31x2.TabIndex = 1174
        lblJigyoKazei31x2.Text = "31"
        '
        'lblJigyoKazei31x1
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance8.TextVAlignAsString = "Middle"
        lblJigyoKazei31x1.Appearance = Appearance8
        lblJigyoKazei31x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJigyoKazei31x1.JustifyFull = True
        lblJigyoKazei31x1.JustifyPaddingLeft = 2
        lblJigyoKazei31x1.JustifyPaddingRight = 2
        lblJigyoKazei31x1.Location = New System.Drawing.Point(28, 1297)
        lblJigyoKazei31x1.Name = "lblJigyoKazei31x1"
        lblJigyoKazei31x1.Size = New System.Drawing.Size(123, 40)
        lblJigyoKazei31x1.TabIndex = 1173
        lblJigyoKazei31x1.Text = "雑費"
        '
        'txtJigyoKazei30E
        '
        txtJigyoKazei30E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei30E.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei30E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei30E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30E.Location = New System.Drawing.Point(748, 1264)
        txtJigyoKazei30E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei30E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei30E.Name = "txtJigyoKazei30E"
        txtJigyoKazei30E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei30E.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei30E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30E.TabIndex = 120
        txtJigyoKazei30E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei30E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei30E.Value = Nothing
        '
        'txtJigyoKazei30D
        '
        txtJigyoKazei30D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei30D.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei30D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei30D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30D.Location = New System.Drawing.Point(605, 1264)
        txtJigyoKazei30D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei30D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei30D.Name = "txtJigyoKazei30D"
        txtJigyoKazei30D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei30D.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei30D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30D.TabIndex = 119
        txtJigyoKazei30D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei30D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei30D.Value = Nothing
        '
        'txtJigyoKazei30C
        '
        txtJigyoKazei30C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtJigyoKazei30C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei30C.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei30C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtJigyoKazei30C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtJigyoKazei30C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei30C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtJigyoKazei30C.Location = New System.Drawing.Point(462, 1264)
        txtJigyoKazei30C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei30C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei30C.Name = "txtJigyoKazei30C"
        txtJigyoKazei30C.ReadOnly = True
        txtJigyoKazei30C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei30C.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei30C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30C.TabIndex = 118
        txtJigyoKazei30C.TabStop = False
        txtJigyoKazei30C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei30C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei30C.Value = Nothing
        '
        'txtJigyoKazei30B
        '
        txtJigyoKazei30B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei30B.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei30B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei30B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30B.Location = New System.Drawing.Point(319, 1264)
        txtJigyoKazei30B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei30B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei30B.Name = "txtJigyoKazei30B"
        txtJigyoKazei30B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei30B.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei30B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30B.TabIndex = 117
        txtJigyoKazei30B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei30B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei30B.Value = Nothing
        '
        'txtJigyoKazei30A
        '
        txtJigyoKazei30A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei30A.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei30A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei30A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei30A.Location = New System.Drawing.Point(176, 1264)
        txtJigyoKazei30A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei30A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei30A.Name = "txtJigyoKazei30A"
        txtJigyoKazei30A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei30A.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei30A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei30A.TabIndex = 116
        txtJigyoKazei30A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei30A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei30A.Value = Nothing
        '
        'lblJigyoKazei30x2
        '
        lblJigyoKazei30x2.BackColor = System.Drawing.SystemColors.Control
        lblJigyoKazei30x2.ForeColor = System.Drawing.SystemColors.WindowText
        lblJigyoKazei30x2.IsEllipse = True
        lblJigyoKazei30x2.Location = New System.Drawing.Point(156, 1270)
        lblJigyoKazei30x2.Name = "lblJigyoKazei30x2"
        lblJigyoKazei30x2.Size = New System.Drawing.Size(13, 13)
        lblJigyoKazei30x2.TabIndex = 1167
        lblJigyoKazei30x2.TabStop = False
        lblJigyoKazei30x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei30x1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        lblJigyoKazei30x1.Appearance = Appearance7
        lblJigyoKazei30x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblJigyoKazei30x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJigyoKazei30x1.Location = New System.Drawing.Point(152, 1256)
        lblJigyoKazei30x1.Name = "lblJigyoKazei30x1"
        lblJigyoKazei30x1.Size = New System.Drawing.Size(21, 40)
        lblJigyoKazei30x1.TabIndex = 1166
        lblJigyoKazei30x1.Text = "30"
        '
        'txtJigyoKazeiName30
        '
        txtJigyoKazeiName30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazeiName30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazeiName30.HighlightText = True
        txtJigyoKazeiName30.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtJigyoKazeiName30.Location = New System.Drawing.Point(30, 1264)
        txtJigyoKazeiName30.MaxLength = 16
        txtJigyoKazeiName30.Name = "txtJigyoKazeiName30"
        txtJigyoKazeiName30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazeiName30.Size = New System.Drawing.Size(119, 24)
        txtJigyoKazeiName30.TabIndex = 115
        txtJigyoKazeiName30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        txtJigyoKazeiName30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei29E
        '
        txtJigyoKazei29E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei29E.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei29E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei29E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei29E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei29E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtJigyoKazei29E.Location = New System.Drawing.Point(748, 1223)
        txtJigyoKazei29E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei29E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei29E.Name = "txtJigyoKazei29E"
        txtJigyoKazei29E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei29E.Size = New System.Drawing.Size(138, 24)
        txtJigyoKazei29E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei29E.TabIndex = 114
        txtJigyoKazei29E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtJigyoKazei29E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtJigyoKazei29E.Value = Nothing
        '
        'txtJigyoKazei29D
        '
        txtJigyoKazei29D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei29D.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        txtJigyoKazei29D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    End Sub

#End Region

End Class
