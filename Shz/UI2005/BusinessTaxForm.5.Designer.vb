Partial Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtJigyoKazei16F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei16F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei16F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei16F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei16F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei16F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei16F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei16F.Location = New System.Drawing.Point(891, 677)
        Me.txtJigyoKazei16F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei16F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei16F.Name = "txtJigyoKazei16F"
        Me.txtJigyoKazei16F.ReadOnly = True
        Me.txtJigyoKazei16F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei16F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei16F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei16F.TabIndex = 61
        Me.txtJigyoKazei16F.TabStop = False
        Me.txtJigyoKazei16F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei16F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei16F.Value = Nothing
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine93.LineType = Framework.UI.JalnorexLine.LineTypes.StartPointStopVertical
        Me.JalnorexLine93.Location = New System.Drawing.Point(889, 628)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine93.TabIndex = 1220
        Me.JalnorexLine93.TabStop = False
        '
        'txtJigyoKazei14F
        '
        Me.txtJigyoKazei14F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei14F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei14F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei14F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei14F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei14F.Location = New System.Drawing.Point(891, 595)
        Me.txtJigyoKazei14F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14F.Name = "txtJigyoKazei14F"
        Me.txtJigyoKazei14F.ReadOnly = True
        Me.txtJigyoKazei14F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei14F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei14F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14F.TabIndex = 55
        Me.txtJigyoKazei14F.TabStop = False
        Me.txtJigyoKazei14F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei14F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei14F.Value = Nothing
        '
        'txtJigyoKazei13F
        '
        Me.txtJigyoKazei13F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei13F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei13F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei13F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei13F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei13F.Location = New System.Drawing.Point(891, 554)
        Me.txtJigyoKazei13F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13F.Name = "txtJigyoKazei13F"
        Me.txtJigyoKazei13F.ReadOnly = True
        Me.txtJigyoKazei13F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei13F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei13F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13F.TabIndex = 48
        Me.txtJigyoKazei13F.TabStop = False
        Me.txtJigyoKazei13F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei13F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei13F.Value = Nothing
        '
        'txtJigyoKazei12F
        '
        Me.txtJigyoKazei12F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei12F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei12F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei12F.Location = New System.Drawing.Point(891, 513)
        Me.txtJigyoKazei12F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei12F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei12F.Name = "txtJigyoKazei12F"
        Me.txtJigyoKazei12F.ReadOnly = True
        Me.txtJigyoKazei12F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei12F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12F.TabIndex = 41
        Me.txtJigyoKazei12F.TabStop = False
        Me.txtJigyoKazei12F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12F.Value = Nothing
        '
        'txtJigyoKazei11F
        '
        Me.txtJigyoKazei11F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei11F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei11F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei11F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei11F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei11F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei11F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei11F.Location = New System.Drawing.Point(891, 472)
        Me.txtJigyoKazei11F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei11F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei11F.Name = "txtJigyoKazei11F"
        Me.txtJigyoKazei11F.ReadOnly = True
        Me.txtJigyoKazei11F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei11F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei11F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11F.TabIndex = 34
        Me.txtJigyoKazei11F.TabStop = False
        Me.txtJigyoKazei11F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei11F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei11F.Value = Nothing
        '
        'txtJigyoKazei10F
        '
        Me.txtJigyoKazei10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei10F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei10F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei10F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei10F.Location = New System.Drawing.Point(891, 431)
        Me.txtJigyoKazei10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei10F.Name = "txtJigyoKazei10F"
        Me.txtJigyoKazei10F.ReadOnly = True
        Me.txtJigyoKazei10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei10F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei10F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10F.TabIndex = 29
        Me.txtJigyoKazei10F.TabStop = False
        Me.txtJigyoKazei10F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei10F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei10F.Value = Nothing
        '
        'txtJigyoKazei9F
        '
        Me.txtJigyoKazei9F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei9F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei9F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei9F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei9F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei9F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei9F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei9F.Location = New System.Drawing.Point(891, 390)
        Me.txtJigyoKazei9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei9F.Name = "txtJigyoKazei9F"
        Me.txtJigyoKazei9F.ReadOnly = True
        Me.txtJigyoKazei9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei9F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei9F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9F.TabIndex = 25
        Me.txtJigyoKazei9F.TabStop = False
        Me.txtJigyoKazei9F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei9F.Value = Nothing
        '
        'txtJigyoKazei8F
        '
        Me.txtJigyoKazei8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei8F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei8F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei8F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei8F.Location = New System.Drawing.Point(891, 349)
        Me.txtJigyoKazei8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8F.Name = "txtJigyoKazei8F"
        Me.txtJigyoKazei8F.ReadOnly = True
        Me.txtJigyoKazei8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8F.TabIndex = 20
        Me.txtJigyoKazei8F.TabStop = False
        Me.txtJigyoKazei8F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei8F.Value = Nothing
        '
        'txtJigyoKazei3F
        '
        Me.txtJigyoKazei3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei3F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei3F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei3F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei3F.Location = New System.Drawing.Point(891, 142)
        Me.txtJigyoKazei3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei3F.Name = "txtJigyoKazei3F"
        Me.txtJigyoKazei3F.ReadOnly = True
        Me.txtJigyoKazei3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei3F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3F.TabIndex = 11
        Me.txtJigyoKazei3F.TabStop = False
        Me.txtJigyoKazei3F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei3F.Value = Nothing
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.StartPointStopVertical
        Me.JalnorexLine91.Location = New System.Drawing.Point(890, 93)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine91.TabIndex = 1207
        Me.JalnorexLine91.TabStop = False
        '
        'lblInput2Fx2
        '
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblInput2Fx2.Appearance = Appearance126
        Me.lblInput2Fx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Fx2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Fx2.Location = New System.Drawing.Point(890, 73)
        Me.lblInput2Fx2.Name = "lblInput2Fx2"
        Me.lblInput2Fx2.Size = New System.Drawing.Size(137, 17)
        Me.lblInput2Fx2.TabIndex = 1206
        Me.lblInput2Fx2.Text = "Ｆ"
        '
        'lblInput2Fx1
        '
        Appearance127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance127.TextHAlignAsString = "Center"
        Appearance127.TextVAlignAsString = "Bottom"
        Me.lblInput2Fx1.Appearance = Appearance127
        Me.lblInput2Fx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Fx1.JustifyFull = True
        Me.lblInput2Fx1.JustifyPaddingLeft = 17
        Me.lblInput2Fx1.JustifyPaddingRight = 17
        Me.lblInput2Fx1.Location = New System.Drawing.Point(890, 43)
        Me.lblInput2Fx1.Name = "lblInput2Fx1"
        Me.lblInput2Fx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Fx1.TabIndex = 1204
        Me.lblInput2Fx1.Text = "課税仕入高"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine86.Location = New System.Drawing.Point(888, 10)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 1442)
        Me.JalnorexLine86.TabIndex = 1198
        Me.JalnorexLine86.TabStop = False
        '
        'lblInput2Gx2
        '
        Appearance128.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Gx2.Appearance = Appearance128
        Me.lblInput2Gx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Gx2.JustifyFull = True
        Me.lblInput2Gx2.Location = New System.Drawing.Point(1035, 57)
        Me.lblInput2Gx2.Name = "lblInput2Gx2"
        Me.lblInput2Gx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Gx2.TabIndex = 928
        Me.lblInput2Gx2.Text = "適用を受ける課税仕入高"
        '
        'lblInput2Ex2
        '
        Appearance129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ex2.Appearance = Appearance129
        Me.lblInput2Ex2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Ex2.JustifyFull = True
        Me.lblInput2Ex2.Location = New System.Drawing.Point(748, 57)
        Me.lblInput2Ex2.Name = "lblInput2Ex2"
        Me.lblInput2Ex2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Ex2.TabIndex = 928
        Me.lblInput2Ex2.Text = "適用を受ける課税仕入高"
        '
        'lblKeihi
        '
        Me.lblKeihi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeihi.IsVertical = True
        Me.lblKeihi.Location = New System.Drawing.Point(7, 342)
        Me.lblKeihi.Name = "lblKeihi"
        Me.lblKeihi.Size = New System.Drawing.Size(15, 1021)
        Me.lblKeihi.TabIndex = 1197
        Me.lblKeihi.TabStop = False
        Me.lblKeihi.Text = "経　　　　　　　　　　　　　　　　　　　　　　　　　　　　　費"
        Me.lblKeihi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.StartPointStopVertical
        Me.JalnorexLine84.Location = New System.Drawing.Point(746, 1368)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine84.TabIndex = 1196
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.StartPointStopVertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(604, 1368)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine83.TabIndex = 1195
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.StartPointStopVertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(460, 1368)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine82.TabIndex = 1194
        Me.JalnorexLine82.TabStop = False
        '
        'txtJigyoKazei33A
        '
        Me.txtJigyoKazei33A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei33A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei33A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei33A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei33A.Location = New System.Drawing.Point(176, 1375)
        Me.txtJigyoKazei33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei33A.Name = "txtJigyoKazei33A"
        Me.txtJigyoKazei33A.ReadOnly = True
        Me.txtJigyoKazei33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei33A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei33A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei33A.TabIndex = 159
        Me.txtJigyoKazei33A.TabStop = False
        Me.txtJigyoKazei33A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei33A.Value = Nothing
        '
        'lblJigyoKazei33x3
        '
        Me.lblJigyoKazei33x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei33x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei33x3.IsEllipse = True
        Me.lblJigyoKazei33x3.Location = New System.Drawing.Point(156, 1381)
        Me.lblJigyoKazei33x3.Name = "lblJigyoKazei33x3"
        Me.lblJigyoKazei33x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei33x3.TabIndex = 1191
        Me.lblJigyoKazei33x3.TabStop = False
        Me.lblJigyoKazei33x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei33x2
        '
        Appearance130.TextHAlignAsString = "Center"
        Appearance130.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei33x2.Appearance = Appearance130
        Me.lblJigyoKazei33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei33x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei33x2.Location = New System.Drawing.Point(152, 1368)
        Me.lblJigyoKazei33x2.Name = "lblJigyoKazei33x2"
        Me.lblJigyoKazei33x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei33x2.TabIndex = 1190
        Me.lblJigyoKazei33x2.Text = "33"
        '
        'lblJigyoKazei33x1
        '
        Appearance131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei33x1.Appearance = Appearance131
        Me.lblJigyoKazei33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei33x1.JustifyFull = True
        Me.lblJigyoKazei33x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei33x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei33x1.Location = New System.Drawing.Point(2, 1370)
        Me.lblJigyoKazei33x1.Name = "lblJigyoKazei33x1"
        Me.lblJigyoKazei33x1.Size = New System.Drawing.Size(149, 40)
        Me.lblJigyoKazei33x1.TabIndex = 1189
        Me.lblJigyoKazei33x1.Text = "差引金額"
        '
        'txtJigyoKazei32E
        '
        Me.txtJigyoKazei32E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32E.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei32E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32E.Location = New System.Drawing.Point(748, 1334)
        Me.txtJigyoKazei32E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32E.Name = "txtJigyoKazei32E"
        Me.txtJigyoKazei32E.ReadOnly = True
    End Sub

End Class
