Partial Public Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtJigyoKazei30B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei30B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei30B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30B.Location = New System.Drawing.Point(319, 1251)
        Me.txtJigyoKazei30B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei30B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei30B.Name = "txtJigyoKazei30B"
        Me.txtJigyoKazei30B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei30B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei30B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30B.TabIndex = 139
        Me.txtJigyoKazei30B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei30B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei30B.Value = Nothing
        '
        'txtJigyoKazei30A
        '
        Me.txtJigyoKazei30A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei30A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei30A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei30A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30A.Location = New System.Drawing.Point(176, 1251)
        Me.txtJigyoKazei30A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei30A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei30A.Name = "txtJigyoKazei30A"
        Me.txtJigyoKazei30A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei30A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei30A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30A.TabIndex = 138
        Me.txtJigyoKazei30A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei30A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei30A.Value = Nothing
        '
        'lblJigyoKazei30x2
        '
        Me.lblJigyoKazei30x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei30x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei30x2.IsEllipse = True
        Me.lblJigyoKazei30x2.Location = New System.Drawing.Point(156, 1257)
        Me.lblJigyoKazei30x2.Name = "lblJigyoKazei30x2"
        Me.lblJigyoKazei30x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei30x2.TabIndex = 1167
        Me.lblJigyoKazei30x2.TabStop = False
        Me.lblJigyoKazei30x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei30x1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei30x1.Appearance = Appearance1
        Me.lblJigyoKazei30x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei30x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei30x1.Location = New System.Drawing.Point(152, 1243)
        Me.lblJigyoKazei30x1.Name = "lblJigyoKazei30x1"
        Me.lblJigyoKazei30x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei30x1.TabIndex = 1166
        Me.lblJigyoKazei30x1.Text = "30"
        '
        'txtJigyoKazeiName30
        '
        Me.txtJigyoKazeiName30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName30.HighlightText = True
        Me.txtJigyoKazeiName30.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName30.Location = New System.Drawing.Point(30, 1251)
        Me.txtJigyoKazeiName30.MaxLength = 16
        Me.txtJigyoKazeiName30.Name = "txtJigyoKazeiName30"
        Me.txtJigyoKazeiName30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName30.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName30.TabIndex = 137
        Me.txtJigyoKazeiName30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei29E
        '
        Me.txtJigyoKazei29E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei29E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei29E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29E.Location = New System.Drawing.Point(748, 1210)
        Me.txtJigyoKazei29E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei29E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei29E.Name = "txtJigyoKazei29E"
        Me.txtJigyoKazei29E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei29E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29E.TabIndex = 134
        Me.txtJigyoKazei29E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei29E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei29E.Value = Nothing
        '
        'txtJigyoKazei29D
        '
        Me.txtJigyoKazei29D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei29D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei29D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29D.Location = New System.Drawing.Point(606, 1210)
        Me.txtJigyoKazei29D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei29D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei29D.Name = "txtJigyoKazei29D"
        Me.txtJigyoKazei29D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei29D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei29D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29D.TabIndex = 133
        Me.txtJigyoKazei29D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei29D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei29D.Value = Nothing
        '
        'txtJigyoKazei29C
        '
        Me.txtJigyoKazei29C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei29C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei29C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei29C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei29C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei29C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei29C.Location = New System.Drawing.Point(462, 1210)
        Me.txtJigyoKazei29C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei29C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei29C.Name = "txtJigyoKazei29C"
        Me.txtJigyoKazei29C.ReadOnly = True
        Me.txtJigyoKazei29C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei29C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29C.TabIndex = 132
        Me.txtJigyoKazei29C.TabStop = False
        Me.txtJigyoKazei29C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei29C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei29C.Value = Nothing
        '
        'txtJigyoKazei29B
        '
        Me.txtJigyoKazei29B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei29B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei29B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29B.Location = New System.Drawing.Point(319, 1210)
        Me.txtJigyoKazei29B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei29B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei29B.Name = "txtJigyoKazei29B"
        Me.txtJigyoKazei29B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei29B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29B.TabIndex = 131
        Me.txtJigyoKazei29B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei29B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei29B.Value = Nothing
        '
        'txtJigyoKazei29A
        '
        Me.txtJigyoKazei29A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei29A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei29A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei29A.Location = New System.Drawing.Point(176, 1210)
        Me.txtJigyoKazei29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei29A.Name = "txtJigyoKazei29A"
        Me.txtJigyoKazei29A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei29A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29A.TabIndex = 130
        Me.txtJigyoKazei29A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei29A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei29A.Value = Nothing
        '
        'lblJigyoKazei29x2
        '
        Me.lblJigyoKazei29x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei29x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei29x2.IsEllipse = True
        Me.lblJigyoKazei29x2.Location = New System.Drawing.Point(156, 1216)
        Me.lblJigyoKazei29x2.Name = "lblJigyoKazei29x2"
        Me.lblJigyoKazei29x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei29x2.TabIndex = 1159
        Me.lblJigyoKazei29x2.TabStop = False
        Me.lblJigyoKazei29x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei29x1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei29x1.Appearance = Appearance2
        Me.lblJigyoKazei29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei29x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei29x1.Location = New System.Drawing.Point(152, 1202)
        Me.lblJigyoKazei29x1.Name = "lblJigyoKazei29x1"
        Me.lblJigyoKazei29x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei29x1.TabIndex = 1158
        Me.lblJigyoKazei29x1.Text = "29"
        '
        'txtJigyoKazeiName29
        '
        Me.txtJigyoKazeiName29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName29.HighlightText = True
        Me.txtJigyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName29.Location = New System.Drawing.Point(30, 1210)
        Me.txtJigyoKazeiName29.MaxLength = 16
        Me.txtJigyoKazeiName29.Name = "txtJigyoKazeiName29"
        Me.txtJigyoKazeiName29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName29.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName29.TabIndex = 129
        Me.txtJigyoKazeiName29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei28E
        '
        Me.txtJigyoKazei28E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei28E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28E.Location = New System.Drawing.Point(748, 1169)
        Me.txtJigyoKazei28E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28E.Name = "txtJigyoKazei28E"
        Me.txtJigyoKazei28E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei28E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28E.TabIndex = 126
        Me.txtJigyoKazei28E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei28E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei28E.Value = Nothing
        '
        'txtJigyoKazei28D
        '
        Me.txtJigyoKazei28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28D.Location = New System.Drawing.Point(606, 1169)
        Me.txtJigyoKazei28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28D.Name = "txtJigyoKazei28D"
        Me.txtJigyoKazei28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei28D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28D.TabIndex = 125
        Me.txtJigyoKazei28D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei28D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei28D.Value = Nothing
        '
        'txtJigyoKazei28C
        '
        Me.txtJigyoKazei28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei28C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei28C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei28C.Location = New System.Drawing.Point(462, 1169)
        Me.txtJigyoKazei28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28C.Name = "txtJigyoKazei28C"
        Me.txtJigyoKazei28C.ReadOnly = True
        Me.txtJigyoKazei28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei28C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28C.TabIndex = 124
        Me.txtJigyoKazei28C.TabStop = False
        Me.txtJigyoKazei28C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei28C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei28C.Value = Nothing
        '
        'txtJigyoKazei28B
        '
        Me.txtJigyoKazei28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28B.Location = New System.Drawing.Point(319, 1169)
        Me.txtJigyoKazei28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28B.Name = "txtJigyoKazei28B"
        Me.txtJigyoKazei28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei28B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28B.TabIndex = 123
        Me.txtJigyoKazei28B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei28B.Value = Nothing
        '
        'txtJigyoKazei28A
        '
        Me.txtJigyoKazei28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei28A.Location = New System.Drawing.Point(176, 1169)
        Me.txtJigyoKazei28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28A.Name = "txtJigyoKazei28A"
        Me.txtJigyoKazei28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei28A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28A.TabIndex = 122
        Me.txtJigyoKazei28A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei28A.Value = Nothing
        '
        'lblJigyoKazei28x2
        '
        Me.lblJigyoKazei28x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei28x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei28x2.IsEllipse = True
        Me.lblJigyoKazei28x2.Location = New System.Drawing.Point(156, 1175)
        Me.lblJigyoKazei28x2.Name = "lblJigyoKazei28x2"
        Me.lblJigyoKazei28x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei28x2.TabIndex = 1151
        Me.lblJigyoKazei28x2.TabStop = False
        Me.lblJigyoKazei28x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei28x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei28x1.Appearance = Appearance3
        Me.lblJigyoKazei28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei28x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei28x1.Location = New System.Drawing.Point(152, 1161)
        Me.lblJigyoKazei28x1.Name = "lblJigyoKazei28x1"
        Me.lblJigyoKazei28x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei28x1.TabIndex = 1150
        Me.lblJigyoKazei28x1.Text = "28"
        '
        'txtJigyoKazeiName28
        '
        Me.txtJigyoKazeiName28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName28.HighlightText = True
        Me.txtJigyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName28.Location = New System.Drawing.Point(30, 1169)
        Me.txtJigyoKazeiName28.MaxLength = 16
        Me.txtJigyoKazeiName28.Name = "txtJigyoKazeiName28"
    End Sub

End Class
