Partial Class frmShz8PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        txtKazeiShiireKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3.Location = New System.Drawing.Point(585, 163)
        txtKazeiShiireKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku3.Name = "txtKazeiShiireKingaku3"
        txtKazeiShiireKingaku3.ReadOnly = True
        txtKazeiShiireKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku3.Size = New System.Drawing.Size(156, 25)
        txtKazeiShiireKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3.TabIndex = 2
        txtKazeiShiireKingaku3.TabStop = False
        txtKazeiShiireKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku3.Value = Nothing
        txtKazeiShiireKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        txtKazeiShiireKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku11.Location = New System.Drawing.Point(585, 507)
        txtKazeiShiireKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku11.Name = "txtKazeiShiireKingaku11"
        txtKazeiShiireKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku11.Size = New System.Drawing.Size(156, 25)
        txtKazeiShiireKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku11.TabIndex = 17
        txtKazeiShiireKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku11.Value = Nothing
        txtKazeiShiireKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        txtKazeiShiireKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku8.Location = New System.Drawing.Point(585, 378)
        txtKazeiShiireKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku8.Name = "txtKazeiShiireKingaku8"
        txtKazeiShiireKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku8.Size = New System.Drawing.Size(156, 25)
        txtKazeiShiireKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku8.TabIndex = 12
        txtKazeiShiireKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku8.Value = Nothing
        txtKazeiShiireKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        txtKazeiShiireKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku10.Location = New System.Drawing.Point(585, 464)
        txtKazeiShiireKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku10.Name = "txtKazeiShiireKingaku10"
        txtKazeiShiireKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku10.Size = New System.Drawing.Size(156, 25)
        txtKazeiShiireKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10.TabIndex = 16
        txtKazeiShiireKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku10.Value = Nothing
        txtKazeiShiireKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        txtKazeiShiireKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtKazeiShiireKingaku7.Location = New System.Drawing.Point(585, 335)
        txtKazeiShiireKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku7.Name = "txtKazeiShiireKingaku7"
        txtKazeiShiireKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.UpdateSpinValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku7.Size = New System.Drawing.Size(156, 25)
        txtKazeiShiireKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku7.TabIndex = 11
        txtKazeiShiireKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku7.Value = Nothing
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku12No.Appearance = appearance8
        lblKazeiShiireKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku12No.Location = New System.Drawing.Point(562, 543)
        lblKazeiShiireKingaku12No.Name = "lblKazeiShiireKingaku12No"
        lblKazeiShiireKingaku12No.Size = New System.Drawing.Size(20, 40)
        lblKazeiShiireKingaku12No.TabIndex = 33
        lblKazeiShiireKingaku12No.Text = "⑫"
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku8No.Appearance = appearance9
        lblKazeiShiireKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku8No.Location = New System.Drawing.Point(562, 371)
        lblKazeiShiireKingaku8No.Name = "lblKazeiShiireKingaku8No"
        lblKazeiShiireKingaku8No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku8No.TabIndex = 33
        lblKazeiShiireKingaku8No.Text = "⑧"
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku11No.Appearance = appearance10
        lblKazeiShiireKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku11No.Location = New System.Drawing.Point(562, 500)
        lblKazeiShiireKingaku11No.Name = "lblKazeiShiireKingaku11No"
        lblKazeiShiireKingaku11No.Size = New System.Drawing.Size(20, 40)
        lblKazeiShiireKingaku11No.TabIndex = 25
        lblKazeiShiireKingaku11No.Text = "⑪"
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku7No.Appearance = appearance11
        lblKazeiShiireKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku7No.Location = New System.Drawing.Point(562, 328)
        lblKazeiShiireKingaku7No.Name = "lblKazeiShiireKingaku7No"
        lblKazeiShiireKingaku7No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku7No.TabIndex = 25
        lblKazeiShiireKingaku7No.Text = "⑦"
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku4No.Appearance = appearance12
        lblKazeiShiireKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku4No.Location = New System.Drawing.Point(562, 199)
        lblKazeiShiireKingaku4No.Name = "lblKazeiShiireKingaku4No"
        lblKazeiShiireKingaku4No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku4No.TabIndex = 33
        lblKazeiShiireKingaku4No.Text = "④"
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku10No.Appearance = appearance13
        lblKazeiShiireKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku10No.Location = New System.Drawing.Point(562, 457)
        lblKazeiShiireKingaku10No.Name = "lblKazeiShiireKingaku10No"
        lblKazeiShiireKingaku10No.Size = New System.Drawing.Size(20, 40)
        lblKazeiShiireKingaku10No.TabIndex = 18
        lblKazeiShiireKingaku10No.Text = "⑩"
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku6No.Appearance = appearance14
        lblKazeiShiireKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku6No.Location = New System.Drawing.Point(562, 285)
        lblKazeiShiireKingaku6No.Name = "lblKazeiShiireKingaku6No"
        lblKazeiShiireKingaku6No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku6No.TabIndex = 18
        lblKazeiShiireKingaku6No.Text = "⑥"
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku3No.Appearance = appearance16
        lblKazeiShiireKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku3No.Location = New System.Drawing.Point(562, 156)
        lblKazeiShiireKingaku3No.Name = "lblKazeiShiireKingaku3No"
        lblKazeiShiireKingaku3No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku3No.TabIndex = 25
        lblKazeiShiireKingaku3No.Text = "③"
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku9No.Appearance = appearance17
        lblKazeiShiireKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku9No.Location = New System.Drawing.Point(562, 414)
        lblKazeiShiireKingaku9No.Name = "lblKazeiShiireKingaku9No"
        lblKazeiShiireKingaku9No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku9No.TabIndex = 11
        lblKazeiShiireKingaku9No.Text = "⑨"
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku5No.Appearance = appearance18
        lblKazeiShiireKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku5No.Location = New System.Drawing.Point(562, 242)
        lblKazeiShiireKingaku5No.Name = "lblKazeiShiireKingaku5No"
        lblKazeiShiireKingaku5No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku5No.TabIndex = 11
        lblKazeiShiireKingaku5No.Text = "⑤"
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku2No.Appearance = appearance19
        lblKazeiShiireKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku2No.Location = New System.Drawing.Point(562, 113)
        lblKazeiShiireKingaku2No.Name = "lblKazeiShiireKingaku2No"
        lblKazeiShiireKingaku2No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku2No.TabIndex = 18
        lblKazeiShiireKingaku2No.Text = "②"
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku1No.Appearance = appearance20
        lblKazeiShiireKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku1No.Location = New System.Drawing.Point(562, 70)
        lblKazeiShiireKingaku1No.Name = "lblKazeiShiireKingaku1No"
        lblKazeiShiireKingaku1No.Size = New System.Drawing.Size(20, 41)
        lblKazeiShiireKingaku1No.TabIndex = 11
        lblKazeiShiireKingaku1No.Text = "①"
        JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine11.Location = New System.Drawing.Point(560, 65)
        JalnorexLine11.Name = "JalnorexLine11"
        JalnorexLine11.Size = New System.Drawing.Size(1, 861)
        JalnorexLine11.TabIndex = 65
        JalnorexLine11.TabStop = False
        appearance21.TextHAlignAsString = "Right"
        appearance21.TextVAlignAsString = "Middle"
        lblHeaderKingakuC2.Appearance = appearance21
        lblHeaderKingakuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHeaderKingakuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderKingakuC2.Location = New System.Drawing.Point(905, 44)
        lblHeaderKingakuC2.Name = "lblHeaderKingakuC2"
        lblHeaderKingakuC2.Size = New System.Drawing.Size(132, 20)
        lblHeaderKingakuC2.TabIndex = 6
        lblHeaderKingakuC2.Text = "適用分"
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Bottom"
        lblHeaderKingakuC1.Appearance = appearance22
        lblHeaderKingakuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHeaderKingakuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderKingakuC1.Location = New System.Drawing.Point(905, 27)
        lblHeaderKingakuC1.Name = "lblHeaderKingakuC1"
        lblHeaderKingakuC1.Size = New System.Drawing.Size(160, 20)
        lblHeaderKingakuC1.TabIndex = 5
        lblHeaderKingakuC1.Text = "うち税率6.3％"
        appearance23.TextHAlignAsString = "Right"
        appearance23.TextVAlignAsString = "Middle"
        lblHeaderKingakuB2.Appearance = appearance23
        lblHeaderKingakuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHeaderKingakuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderKingakuB2.Location = New System.Drawing.Point(745, 45)
        lblHeaderKingakuB2.Name = "lblHeaderKingakuB2"
        lblHeaderKingakuB2.Size = New System.Drawing.Size(126, 20)
        lblHeaderKingakuB2.TabIndex = 4
        lblHeaderKingakuB2.Text = "適用分"
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Bottom"
        lblHeaderKingakuB1.Appearance = appearance24
        lblHeaderKingakuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHeaderKingakuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderKingakuB1.Location = New System.Drawing.Point(742, 25)
        lblHeaderKingakuB1.Name = "lblHeaderKingakuB1"
        lblHeaderKingakuB1.Size = New System.Drawing.Size(160, 20)
        lblHeaderKingakuB1.TabIndex = 3
        lblHeaderKingakuB1.Text = "うち税率４％"
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        lblHeaderKomoku.Appearance = appearance1
        lblHeaderKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHeaderKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderKomoku.JustifyFull = True
        lblHeaderKomoku.JustifyPaddingLeft = 150
        lblHeaderKomoku.JustifyPaddingRight = 150
        lblHeaderKomoku.Location = New System.Drawing.Point(2, 2)
        lblHeaderKomoku.Name = "lblHeaderKomoku"
        lblHeaderKomoku.Size = New System.Drawing.Size(549, 62)
        lblHeaderKomoku.TabIndex = 0
        lblHeaderKomoku.Text = "項目"
        JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine4.LineWidth = 2
        JalnorexLine4.Location = New System.Drawing.Point(1065, 2)
        JalnorexLine4.Name = "JalnorexLine4"
        JalnorexLine4.Size = New System.Drawing.Size(2, 923)
        JalnorexLine4.TabIndex = 11
        JalnorexLine4.TabStop = False
        JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Bottom
        JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horisontal
        JalnorexLine3.LineWidth = 2
        JalnorexLine3.Location = New System.Drawing.Point(0, 925)
        JalnorexLine3.Name = "JalnorexLine3"
        JalnorexLine3.Size = New System.Drawing.Size(1067, 2)
        JalnorexLine3.TabIndex = 38
        JalnorexLine3.TabStop = False
        JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Horisontal
        JalnorexLine2.LineWidth = 2
        JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        JalnorexLine2.Name = "JalnorexLine2"
        JalnorexLine2.Size = New System.Drawing.Size(1067, 2)
        JalnorexLine2.TabIndex = 3
        JalnorexLine2.TabStop = False
        gpbKazeiShiireZeiTekiyoKbn.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Header
        gpbKazeiShiireZeiTekiyoKbn.Controls.Add(Me.lblKazeiShiireZeiTekiyoKbn)
        gpbKazeiShiireZeiTekiyoKbn.Controls.Add(Me.optKazeiShiireZeiTekiyoKbn0)
        gpbKazeiShiireZeiTekiyoKbn.Controls.Add(Me.optKazeiShiireZeiTekiyoKbn1)
        gpbKazeiShiireZeiTekiyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance.ForeColor = System.Drawing.Color.Blue
        gpbKazeiShiireZeiTekiyoKbn.HeaderAppearance = appearance
        gpbKazeiShiireZeiTekiyoKbn.Location = New System.Drawing.Point(474, 26)
        gpbKazeiShiireZeiTekiyoKbn.Name = "gpbKazeiShiireZeiTekiyoKbn"
        gpbKazeiShiireZeiTekiyoKbn.Size = New System.Drawing.Size(361, 29)
        gpbKazeiShiireZeiTekiyoKbn.TabIndex = 3
        appearance2.TextVAlignAsString = "Middle"
        lblKazeiShiireZeiTekiyoKbn.Appearance = appearance2
        lblKazeiShiireZeiTekiyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireZeiTekiyoKbn.Location = New System.Drawing.Point(6, 6)
        lblKazeiShiireZeiTekiyoKbn.Name = "lblKazeiShiireZeiTekiyoKbn"
        lblKazeiShiireZeiTekiyoKbn.Size = New System.Drawing.Size(149, 20)
        lblKazeiShiireZeiTekiyoKbn.TabIndex = 0
        lblKazeiShiireZeiTekiyoKbn.Text = "税率適用分入力設定："
        optKazeiShiireZeiTekiyoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        optKazeiShiireZeiTekiyoKbn0.Location = New System.Drawing.Point(161, 5)
        optKazeiShiireZeiTekiyoKbn0.Name = "optKazeiShiireZeiTekiyoKbn0"
        optKazeiShiireZeiTekiyoKbn0.Size = New System.Drawing.Size(94, 20)
        optKazeiShiireZeiTekiyoKbn0.TabIndex = 1
        optKazeiShiireZeiTekiyoKbn0.Text = "４％適用分"
        optKazeiShiireZeiTekiyoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        optKazeiShiireZeiTekiyoKbn1.Location = New System.Drawing.Point(261, 5)
        optKazeiShiireZeiTekiyoKbn1.Name = "optKazeiShiireZeiTekiyoKbn1"
        optKazeiShiireZeiTekiyoKbn1.Size = New System.Drawing.Size(98, 20)
        optKazeiShiireZeiTekiyoKbn1.TabIndex = 2
        optKazeiShiireZeiTekiyoKbn1.Text = "6.3％適用分"
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbKazeiShiireZeiTekiyoKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerKazeiShiire"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKazeiShiireZeiTekiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtKazeiShiireKingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireZeikomi15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireZeikomi14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiShiireKaribarai15.ResumeLayout(False)
        CType(Me.txtKazeiShiireKaribarai15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiShiireKaribarai14.ResumeLayout(False)
        CType(Me.txtKazeiShiireKaribarai14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireShotokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShiireKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKazeiShiireZeiTekiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKazeiShiireZeiTekiyoKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
