Partial Public Class frmShzKazeiUriage
    Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナでコピーが必要 "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblShiki1
        '
        Me.lblShiki1.Location = New System.Drawing.Point(263, 841)
        Me.lblShiki1.Name = "lblShiki1"
        Me.lblShiki1.Size = New System.Drawing.Size(52, 14)
        Me.lblShiki1.TabIndex = 113
        Me.lblShiki1.Text = "円　Ｘ"
        '
        'txtKeisan16
        '
        Me.txtKeisan16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeisan16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeisan16.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtKeisan16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeisan16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKeisan16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKeisan16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeisan16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKeisan16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKeisan16.Location = New System.Drawing.Point(95, 837)
        Me.txtKeisan16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKeisan16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKeisan16.Name = "txtKeisan16"
        Me.txtKeisan16.ReadOnly = True
        Me.txtKeisan16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtKeisan16.Size = New System.Drawing.Size(160, 25)
        Me.txtKeisan16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKeisan16.TabIndex = 0
        Me.txtKeisan16.TabStop = False
        Me.txtKeisan16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKeisan16.Value = Nothing
        '
        'lbl16Kingaku
        '
        Me.lbl16Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl16Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16Kingaku.Location = New System.Drawing.Point(84, 815)
        Me.lbl16Kingaku.Name = "lbl16Kingaku"
        Me.lbl16Kingaku.Size = New System.Drawing.Size(114, 14)
        Me.lbl16Kingaku.TabIndex = 111
        Me.lbl16Kingaku.Text = "（⑯欄の金額）"
        '
        'txtTotal16
        '
        Me.txtTotal16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotal16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal16.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtTotal16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotal16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotal16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTotal16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotal16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotal16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTotal16.Location = New System.Drawing.Point(608, 748)
        Me.txtTotal16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTotal16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTotal16.Name = "txtTotal16"
        Me.txtTotal16.ReadOnly = True
        Me.txtTotal16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtTotal16.Size = New System.Drawing.Size(160, 25)
        Me.txtTotal16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTotal16.TabIndex = 0
        Me.txtTotal16.TabStop = False
        Me.txtTotal16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTotal16.Value = Nothing
        '
        'txtShisan15
        '
        Me.txtShisan15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisan15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisan15.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtShisan15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShisan15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShisan15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisan15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisan15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShisan15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShisan15.Location = New System.Drawing.Point(608, 699)
        Me.txtShisan15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShisan15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShisan15.Name = "txtShisan15"
        Me.txtShisan15.ReadOnly = True
        Me.txtShisan15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtShisan15.Size = New System.Drawing.Size(160, 25)
        Me.txtShisan15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisan15.TabIndex = 0
        Me.txtShisan15.TabStop = False
        Me.txtShisan15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShisan15.Value = Nothing
        '
        'txtShisan14
        '
        Me.txtShisan14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisan14.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtShisan14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShisan14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisan14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisan14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShisan14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShisan14.Location = New System.Drawing.Point(608, 650)
        Me.txtShisan14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShisan14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShisan14.Name = "txtShisan14"
        Me.txtShisan14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtShisan14.Size = New System.Drawing.Size(160, 25)
        Me.txtShisan14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisan14.TabIndex = 11
        Me.txtShisan14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShisan14.Value = Nothing
        '
        'txtShisan13
        '
        Me.txtShisan13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisan13.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtShisan13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShisan13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisan13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisan13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShisan13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShisan13.Location = New System.Drawing.Point(608, 601)
        Me.txtShisan13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShisan13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShisan13.Name = "txtShisan13"
        Me.txtShisan13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtShisan13.Size = New System.Drawing.Size(160, 25)
        Me.txtShisan13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisan13.TabIndex = 10
        Me.txtShisan13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShisan13.Value = Nothing
        '
        'txtShotoku12
        '
        Me.txtShotoku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotoku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotoku12.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtShotoku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotoku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotoku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotoku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotoku12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShotoku12.Location = New System.Drawing.Point(608, 552)
        Me.txtShotoku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShotoku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShotoku12.Name = "txtShotoku12"
        Me.txtShotoku12.ReadOnly = True
        Me.txtShotoku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtShotoku12.Size = New System.Drawing.Size(160, 25)
        Me.txtShotoku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku12.TabIndex = 0
        Me.txtShotoku12.TabStop = False
        Me.txtShotoku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotoku12.Value = Nothing
        '
        'txtShotoku11
        '
        Me.txtShotoku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotoku11.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtShotoku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotoku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotoku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotoku11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShotoku11.Location = New System.Drawing.Point(608, 503)
        Me.txtShotoku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShotoku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShotoku11.Name = "txtShotoku11"
        Me.txtShotoku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtShotoku11.Size = New System.Drawing.Size(160, 25)
        Me.txtShotoku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku11.TabIndex = 9
        Me.txtShotoku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotoku11.Value = Nothing
        '
        'txtShotoku10
        '
        Me.txtShotoku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotoku10.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtShotoku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotoku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotoku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotoku10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShotoku10.Location = New System.Drawing.Point(608, 454)
        Me.txtShotoku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShotoku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShotoku10.Name = "txtShotoku10"
        Me.txtShotoku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtShotoku10.Size = New System.Drawing.Size(160, 25)
        Me.txtShotoku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku10.TabIndex = 8
        Me.txtShotoku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotoku10.Value = Nothing
        '
        'txtFudousan9
        '
        Me.txtFudousan9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudousan9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudousan9.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtFudousan9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudousan9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudousan9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFudousan9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudousan9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudousan9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFudousan9.Location = New System.Drawing.Point(608, 405)
        Me.txtFudousan9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudousan9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudousan9.Name = "txtFudousan9"
        Me.txtFudousan9.ReadOnly = True
        Me.txtFudousan9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtFudousan9.Size = New System.Drawing.Size(160, 25)
        Me.txtFudousan9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFudousan9.TabIndex = 0
        Me.txtFudousan9.TabStop = False
        Me.txtFudousan9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudousan9.Value = Nothing
        '
        'txtNougyo6
        '
        Me.txtNougyo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNougyo6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNougyo6.ClearAction = GrapeCity.Win.Input.ClearAction.ShowZero
        Me.txtNougyo6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNougyo6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNougyo6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNougyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNougyo6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNougyo6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNougyo6.Location = New System.Drawing.Point(608, 258)
        Me.txtNougyo6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNougyo6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNougyo6.Name = "txtNougyo6"
        Me.txtNougyo6.ReadOnly = True
        Me.txtNougyo6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.SelectTextAfterIncrement, GrapeCity.Win.Input.KeyActions.EditEnd, GrapeCity.Win.Input.KeyActions.EditBeginning})
        Me.txtNougyo6.Size = New System.Drawing.Size(160, 25)
        Me.txtNougyo6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNougyo6.TabIndex = 0
        Me.txtNougyo6.TabStop = False
        Me.txtNougyo6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNougyo6.Value = Nothing
        '
        'lblNaiyo9
        '
        appearance109.TextHAlignAsString = "Center"
        Me.lblNaiyo9.Appearance = appearance109
        Me.lblNaiyo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo9.JustifyFull = True
        Me.lblNaiyo9.JustifyPaddingLeft = 10
        Me.lblNaiyo9.JustifyPaddingRight = 10
        Me.lblNaiyo9.Location = New System.Drawing.Point(69, 419)
        Me.lblNaiyo9.Name = "lblNaiyo9"
        Me.lblNaiyo9.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo9.TabIndex = 92
        Me.lblNaiyo9.Text = "（課税取引金額計算表（不動産所得用）の④Ｃ欄の金額）"
        '
        'lblMeisai9
        '
        appearance110.TextHAlignAsString = "Center"
        Me.lblMeisai9.Appearance = appearance110
        Me.lblMeisai9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai9.JustifyFull = True
        Me.lblMeisai9.JustifyPaddingLeft = 10
        Me.lblMeisai9.JustifyPaddingRight = 10
        Me.lblMeisai9.Location = New System.Drawing.Point(69, 398)
        Me.lblMeisai9.Name = "lblMeisai9"
        Me.lblMeisai9.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai9.TabIndex = 91
        Me.lblMeisai9.Text = "差引課税売上高（⑦－⑧）"
        '
        'lblNaiyo8
        '
        appearance111.TextHAlignAsString = "Center"
        Me.lblNaiyo8.Appearance = appearance111
        Me.lblNaiyo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo8.JustifyFull = True
        Me.lblNaiyo8.JustifyPaddingLeft = 10
        Me.lblNaiyo8.JustifyPaddingRight = 10
        Me.lblNaiyo8.Location = New System.Drawing.Point(69, 371)
        Me.lblNaiyo8.Name = "lblNaiyo8"
        Me.lblNaiyo8.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo8.TabIndex = 90
        Me.lblNaiyo8.Text = "（課税取引金額計算表（不動産所得用）の④Ｂ欄の金額）"
        '
        'lblMeisai8
        '
        appearance112.TextHAlignAsString = "Center"
        Me.lblMeisai8.Appearance = appearance112
        Me.lblMeisai8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai8.JustifyFull = True
        Me.lblMeisai8.JustifyPaddingLeft = 10
        Me.lblMeisai8.JustifyPaddingRight = 10
        Me.lblMeisai8.Location = New System.Drawing.Point(69, 350)
        Me.lblMeisai8.Name = "lblMeisai8"
        Me.lblMeisai8.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai8.TabIndex = 89
        Me.lblMeisai8.Text = "⑦のうち、課税売上げにならないもの"
        '
        'lblNaiyo7
        '
        appearance113.TextHAlignAsString = "Center"
        Me.lblNaiyo7.Appearance = appearance113
        Me.lblNaiyo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo7.JustifyFull = True
        Me.lblNaiyo7.JustifyPaddingLeft = 10
        Me.lblNaiyo7.JustifyPaddingRight = 10
        Me.lblNaiyo7.Location = New System.Drawing.Point(69, 320)
        Me.lblNaiyo7.Name = "lblNaiyo7"
        Me.lblNaiyo7.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo7.TabIndex = 88
        Me.lblNaiyo7.Text = "（課税取引金額計算表（不動産所得用）の④Ａ欄の金額）"
        '
        'lblMeisai7
        '
        appearance114.TextHAlignAsString = "Center"
        Me.lblMeisai7.Appearance = appearance114
        Me.lblMeisai7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisai7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai7.JustifyFull = True
        Me.lblMeisai7.JustifyPaddingLeft = 10
        Me.lblMeisai7.JustifyPaddingRight = 10
        Me.lblMeisai7.Location = New System.Drawing.Point(69, 301)
        Me.lblMeisai7.Name = "lblMeisai7"
        Me.lblMeisai7.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai7.TabIndex = 87
        Me.lblMeisai7.Text = "損益計算書の収入金額"
        '
        'lblNaiyo6
        '
        appearance115.TextHAlignAsString = "Center"
        Me.lblNaiyo6.Appearance = appearance115
        Me.lblNaiyo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo6.JustifyFull = True
        Me.lblNaiyo6.JustifyPaddingLeft = 10
        Me.lblNaiyo6.JustifyPaddingRight = 10
        Me.lblNaiyo6.Location = New System.Drawing.Point(69, 272)
        Me.lblNaiyo6.Name = "lblNaiyo6"
        Me.lblNaiyo6.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo6.TabIndex = 86
        Me.lblNaiyo6.Text = "（課税取引金額計算表（農業所得用）の④Ｃ欄の金額）"
        '
        'lblMeisai6
        '
        appearance116.TextHAlignAsString = "Center"
        Me.lblMeisai6.Appearance = appearance116
        Me.lblMeisai6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai6.JustifyFull = True
        Me.lblMeisai6.JustifyPaddingLeft = 10
        Me.lblMeisai6.JustifyPaddingRight = 10
        Me.lblMeisai6.Location = New System.Drawing.Point(69, 251)
        Me.lblMeisai6.Name = "lblMeisai6"
        Me.lblMeisai6.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai6.TabIndex = 85
        Me.lblMeisai6.Text = "差引課税売上高（④－⑤）"
        '
        'lblNaiyo5
        '
        appearance117.TextHAlignAsString = "Center"
        Me.lblNaiyo5.Appearance = appearance117
        Me.lblNaiyo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo5.JustifyFull = True
        Me.lblNaiyo5.JustifyPaddingLeft = 10
        Me.lblNaiyo5.JustifyPaddingRight = 10
        Me.lblNaiyo5.Location = New System.Drawing.Point(69, 222)
        Me.lblNaiyo5.Name = "lblNaiyo5"
        Me.lblNaiyo5.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo5.TabIndex = 84
        Me.lblNaiyo5.Text = "（課税取引金額計算表（農業所得用）の④Ｂ欄の金額）"
        '
        'lblMeisai5
        '
        appearance118.TextHAlignAsString = "Center"
        Me.lblMeisai5.Appearance = appearance118
        Me.lblMeisai5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai5.JustifyFull = True
        Me.lblMeisai5.JustifyPaddingLeft = 10
        Me.lblMeisai5.JustifyPaddingRight = 10
        Me.lblMeisai5.Location = New System.Drawing.Point(69, 202)
        Me.lblMeisai5.Name = "lblMeisai5"
        Me.lblMeisai5.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai5.TabIndex = 83
        Me.lblMeisai5.Text = "④のうち、課税売上げにならないもの"
        '
        'lblNaiyo4
        '
        appearance119.TextHAlignAsString = "Center"
        Me.lblNaiyo4.Appearance = appearance119
        Me.lblNaiyo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo4.JustifyFull = True
        Me.lblNaiyo4.JustifyPaddingLeft = 10
        Me.lblNaiyo4.JustifyPaddingRight = 10
        Me.lblNaiyo4.Location = New System.Drawing.Point(69, 174)
        Me.lblNaiyo4.Name = "lblNaiyo4"
        Me.lblNaiyo4.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo4.TabIndex = 82
        Me.lblNaiyo4.Text = "（課税取引金額計算表（農業所得用）の④Ａ欄の金額）"
        '
        'lblMeisai4
        '
        appearance120.TextHAlignAsString = "Center"
        Me.lblMeisai4.Appearance = appearance120
        Me.lblMeisai4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisai4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai4.JustifyFull = True
        Me.lblMeisai4.JustifyPaddingLeft = 10
        Me.lblMeisai4.JustifyPaddingRight = 10
        Me.lblMeisai4.Location = New System.Drawing.Point(69, 152)
        Me.lblMeisai4.Name = "lblMeisai4"
        Me.lblMeisai4.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai4.TabIndex = 81
        Me.lblMeisai4.Text = "損益計算書の収入金額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine30.Location = New System.Drawing.Point(58, 147)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine30.TabIndex = 80
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine29.Location = New System.Drawing.Point(58, 196)
        Me.JalnorexLine29.Name = "JalnorexLine29"
    End Sub
#End Region

End Class
