Partial Public Class frmShzVR060KazeiShiire
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKazeiShiireZeikomi12
        '
        lblKazeiShiireZeikomi12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi12.Location = New System.Drawing.Point(210, 274)
        Me.lblKazeiShiireZeikomi12.Name = "lblKazeiShiireZeikomi12"
        Me.lblKazeiShiireZeikomi12.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiShiireZeikomi12.TabIndex = 2006
        Me.lblKazeiShiireZeikomi12.Text = "円 Ｘ 7.8 / 110"
        '
        'lblKazeiShiireZeikomi11
        '
        lblKazeiShiireZeikomi11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi11.Location = New System.Drawing.Point(210, 121)
        Me.lblKazeiShiireZeikomi11.Name = "lblKazeiShiireZeikomi11"
        Me.lblKazeiShiireZeikomi11.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiShiireZeikomi11.TabIndex = 2005
        Me.lblKazeiShiireZeikomi11.Text = "円 Ｘ 6.24 / 108"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(370, 73)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 305)
        Me.JalnorexLine57.TabIndex = 2003
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(2, 495)
        Me.JalnorexLine53.TabIndex = 2000
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.Location = New System.Drawing.Point(349, 73)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 305)
        Me.JalnorexLine36.TabIndex = 1917
        Me.JalnorexLine36.TabStop = False
        '
        'lblHeaderShohizei6
        '
        appearance1.TextHAlignAsString = "Left"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblHeaderShohizei6.Appearance = appearance1
        Me.lblHeaderShohizei6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShohizei6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderShohizei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShohizei6.JustifyPaddingLeft = 50
        Me.lblHeaderShohizei6.JustifyPaddingRight = 50
        Me.lblHeaderShohizei6.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderShohizei6.Name = "lblHeaderShohizei6"
        Me.lblHeaderShohizei6.Size = New System.Drawing.Size(376, 42)
        Me.lblHeaderShohizei6.TabIndex = 1909
        Me.lblHeaderShohizei6.Text = "(6)課税仕入れに係る消費税額の計算"
        '
        'JalnorexLine212
        '
        Me.JalnorexLine212.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine212.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine212.LineWidth = 2
        Me.JalnorexLine212.Location = New System.Drawing.Point(0, 375)
        Me.JalnorexLine212.Name = "JalnorexLine212"
        Me.JalnorexLine212.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine212.TabIndex = 38
        Me.JalnorexLine212.TabStop = False
        '
        'lblKazeiShiireKingaku11No
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku11No.Appearance = appearance2
        Me.lblKazeiShiireKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11No.Location = New System.Drawing.Point(351, 74)
        Me.lblKazeiShiireKingaku11No.Name = "lblKazeiShiireKingaku11No"
        Me.lblKazeiShiireKingaku11No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiShiireKingaku11No.TabIndex = 33
        Me.lblKazeiShiireKingaku11No.Text = "⑪"
        '
        'lblKazeiShiireKingaku12No
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku12No.Appearance = appearance3
        Me.lblKazeiShiireKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12No.Location = New System.Drawing.Point(351, 225)
        Me.lblKazeiShiireKingaku12No.Name = "lblKazeiShiireKingaku12No"
        Me.lblKazeiShiireKingaku12No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiShiireKingaku12No.TabIndex = 1904
        Me.lblKazeiShiireKingaku12No.Text = "⑫"
        '
        'txtKazeiShiireKingaku12
        '
        Me.txtKazeiShiireKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12.Location = New System.Drawing.Point(399, 289)
        Me.txtKazeiShiireKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku12.Name = "txtKazeiShiireKingaku12"
        Me.txtKazeiShiireKingaku12.ReadOnly = True
        Me.txtKazeiShiireKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKazeiShiireKingaku12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12.TabIndex = 56
        Me.txtKazeiShiireKingaku12.TabStop = False
        Me.txtKazeiShiireKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireZeikomi12
        '
        Me.txtKazeiShiireZeikomi12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireZeikomi12.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireZeikomi12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi12.Location = New System.Drawing.Point(68, 269)
        Me.txtKazeiShiireZeikomi12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireZeikomi12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireZeikomi12.Name = "txtKazeiShiireZeikomi12"
        Me.txtKazeiShiireZeikomi12.ReadOnly = True
        Me.txtKazeiShiireZeikomi12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKazeiShiireZeikomi12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireZeikomi12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi12.TabIndex = 55
        Me.txtKazeiShiireZeikomi12.TabStop = False
        Me.txtKazeiShiireZeikomi12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlKazeiShiireKaribarai11
        '
        Me.pnlKazeiShiireKaribarai11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai11.Controls.Add(Me.txtKazeiShiireKaribarai11)
        Me.pnlKazeiShiireKaribarai11.Controls.Add(Me.lblKazeiShiireKaribarai11)
        Me.pnlKazeiShiireKaribarai11.Location = New System.Drawing.Point(5, 78)
        Me.pnlKazeiShiireKaribarai11.Name = "pnlKazeiShiireKaribarai11"
        Me.pnlKazeiShiireKaribarai11.Size = New System.Drawing.Size(338, 35)
        Me.pnlKazeiShiireKaribarai11.TabIndex = 51
        '
        'txtKazeiShiireKaribarai11
        '
        Me.txtKazeiShiireKaribarai11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai11.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKaribarai11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai11.Location = New System.Drawing.Point(194, 4)
        Me.txtKazeiShiireKaribarai11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai11.Name = "txtKazeiShiireKaribarai11"
        Me.txtKazeiShiireKaribarai11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKazeiShiireKaribarai11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKaribarai11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai11.TabIndex = 51
        Me.txtKazeiShiireKaribarai11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai11.Value = Nothing
        '
        'lblKazeiShiireKaribarai11
        '
        appearance4.TextHAlignAsString = "Right"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKaribarai11.Appearance = appearance4
        Me.lblKazeiShiireKaribarai11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai11.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiShiireKaribarai11.Name = "lblKazeiShiireKaribarai11"
        Me.lblKazeiShiireKaribarai11.Size = New System.Drawing.Size(192, 32)
        Me.lblKazeiShiireKaribarai11.TabIndex = 537
        Me.lblKazeiShiireKaribarai11.Text = "軽減税率8％分の仮払消費税等"
        '
        'pnlKazeiShiireKaribarai12
        '
        Me.pnlKazeiShiireKaribarai12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai12.Controls.Add(Me.lblKazeiShiireKaribarai12)
        Me.pnlKazeiShiireKaribarai12.Controls.Add(Me.txtKazeiShiireKaribarai12)
        Me.pnlKazeiShiireKaribarai12.Location = New System.Drawing.Point(5, 229)
        Me.pnlKazeiShiireKaribarai12.Name = "pnlKazeiShiireKaribarai12"
        Me.pnlKazeiShiireKaribarai12.Size = New System.Drawing.Size(338, 35)
        Me.pnlKazeiShiireKaribarai12.TabIndex = 54
        '
        'lblKazeiShiireKaribarai12
        '
        appearance5.TextHAlignAsString = "Right"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKaribarai12.Appearance = appearance5
        Me.lblKazeiShiireKaribarai12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai12.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiShiireKaribarai12.Name = "lblKazeiShiireKaribarai12"
        Me.lblKazeiShiireKaribarai12.Size = New System.Drawing.Size(192, 32)
        Me.lblKazeiShiireKaribarai12.TabIndex = 539
        Me.lblKazeiShiireKaribarai12.Text = "10％分の仮払消費税等"
        '
        'txtKazeiShiireKaribarai12
        '
        Me.txtKazeiShiireKaribarai12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai12.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKaribarai12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai12.Location = New System.Drawing.Point(194, 4)
        Me.txtKazeiShiireKaribarai12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai12.Name = "txtKazeiShiireKaribarai12"
        Me.txtKazeiShiireKaribarai12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKazeiShiireKaribarai12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKaribarai12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai12.TabIndex = 53
        Me.txtKazeiShiireKaribarai12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai12.Value = Nothing
        '
        'lblKazeiShiireKingaku12
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku12.Appearance = appearance6
        Me.lblKazeiShiireKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiShiireKingaku12.Location = New System.Drawing.Point(373, 228)
        Me.lblKazeiShiireKingaku12.Name = "lblKazeiShiireKingaku12"
        Me.lblKazeiShiireKingaku12.Size = New System.Drawing.Size(191, 32)
        Me.lblKazeiShiireKingaku12.TabIndex = 1896
        Me.lblKazeiShiireKingaku12.Text = "（１円未満の端数切捨て）"
        '
        'txtKazeiShiireZeikomi11
        '
        Me.txtKazeiShiireZeikomi11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireZeikomi11.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireZeikomi11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi11.Location = New System.Drawing.Point(68, 117)
        Me.txtKazeiShiireZeikomi11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireZeikomi11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireZeikomi11.Name = "txtKazeiShiireZeikomi11"
        Me.txtKazeiShiireZeikomi11.ReadOnly = True
        Me.txtKazeiShiireZeikomi11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKazeiShiireZeikomi11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireZeikomi11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi11.TabIndex = 52
        Me.txtKazeiShiireZeikomi11.TabStop = False
        Me.txtKazeiShiireZeikomi11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku11
        '
        Me.txtKazeiShiireKingaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimum
        Me.txtKazeiShiireKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku11.Location = New System.Drawing.Point(399, 137)
        Me.txtKazeiShiireKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku11.Name = "txtKazeiShiireKingaku11"
        Me.txtKazeiShiireKingaku11.ReadOnly = True
        Me.txtKazeiShiireKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtKazeiShiireKingaku11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku11.TabIndex = 53
        Me.txtKazeiShiireKingaku11.TabStop = False
        Me.txtKazeiShiireKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblHeaderShohizei6x2
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblHeaderShohizei6x2.Appearance = appearance7
        Me.lblHeaderShohizei6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShohizei6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShohizei6x2.Location = New System.Drawing.Point(567, 43)
        Me.lblHeaderShohizei6x2.Name = "lblHeaderShohizei6x2"
        Me.lblHeaderShohizei6x2.Size = New System.Drawing.Size(563, 30)
        Me.lblHeaderShohizei6x2.TabIndex = 2025
        Me.lblHeaderShohizei6x2.Text = "経過措置(8割控除)の適用を受ける課税仕入高"
        '
        'lblKazeiShiireKingaku11
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku11.Appearance = appearance8
        Me.lblKazeiShiireKingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiShiireKingaku11.Location = New System.Drawing.Point(373, 77)
        Me.lblKazeiShiireKingaku11.Name = "lblKazeiShiireKingaku11"
        Me.lblKazeiShiireKingaku11.Size = New System.Drawing.Size(191, 32)
        Me.lblKazeiShiireKingaku11.TabIndex = 1789
        Me.lblKazeiShiireKingaku11.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine69.LineWidth = 2
        Me.JalnorexLine69.Location = New System.Drawing.Point(371, 74)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(195, 152)
        Me.JalnorexLine69.TabIndex = 2026
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine70.LineWidth = 2
        Me.JalnorexLine70.Location = New System.Drawing.Point(371, 225)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(195, 151)
        Me.JalnorexLine70.TabIndex = 2027
        Me.JalnorexLine70.TabStop = False
        '
        'lblKazeiShiireKingaku13No
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13No.Appearance = appearance9
        Me.lblKazeiShiireKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13No.Location = New System.Drawing.Point(916, 74)
        Me.lblKazeiShiireKingaku13No.Name = "lblKazeiShiireKingaku13No"
        Me.lblKazeiShiireKingaku13No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiShiireKingaku13No.TabIndex = 2028
        Me.lblKazeiShiireKingaku13No.Text = "⑬"
        '
        'lblKazeiShiireKingaku14No
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku14No.Appearance = appearance10
        Me.lblKazeiShiireKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14No.Location = New System.Drawing.Point(916, 225)
        Me.lblKazeiShiireKingaku14No.Name = "lblKazeiShiireKingaku14No"
        Me.lblKazeiShiireKingaku14No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiShiireKingaku14No.TabIndex = 2038
        Me.lblKazeiShiireKingaku14No.Text = "⑭"
        '
        'lblKazeiShiireKingaku14
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku14.Appearance = appearance11
        Me.lblKazeiShiireKingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiShiireKingaku14.Location = New System.Drawing.Point(938, 228)
        Me.lblKazeiShiireKingaku14.Name = "lblKazeiShiireKingaku14"
        Me.lblKazeiShiireKingaku14.Size = New System.Drawing.Size(191, 32)
        Me.lblKazeiShiireKingaku14.TabIndex = 2037
        Me.lblKazeiShiireKingaku14.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(936, 225)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(195, 151)
        Me.JalnorexLine75.TabIndex = 2050
        Me.JalnorexLine75.TabStop = False
        '
        'pnlInput4
        '
        Me.pnlInput4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput4.Controls.Add(Me.lblFx4)
        Me.pnlInput4.Controls.Add(Me.lblGx4x1)
        Me.pnlInput4.Controls.Add(Me.lblGx4x2)
        Me.pnlInput4.Controls.Add(Me.lblEx4x2)
        Me.pnlInput4.Controls.Add(Me.lblEx4x1)
        Me.pnlInput4.Controls.Add(Me.lblDx4)
        Me.pnlInput4.Controls.Add(Me.lblDEx4)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku8G)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku9G)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku7G)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku8F)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku7F)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine64)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku8E)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku8D)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku9E)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku9D)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku7E)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku7D)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine268)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine320)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku9F)
        Me.pnlInput4.Controls.Add(Me.lblKazeiShiireKingaku9No)
        Me.pnlInput4.Controls.Add(Me.lblKazeiShiireKingaku7No)
        Me.pnlInput4.Controls.Add(Me.lblHeaderGyomu4)
        Me.pnlInput4.Controls.Add(Me.lblKazeiShiireKingaku8No)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku7)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku8)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku9)
        Me.pnlInput4.Controls.Add(Me.lblKazeiShiireKingaku7)
        Me.pnlInput4.Controls.Add(Me.lblKazeiShiireKingaku8)
        Me.pnlInput4.Controls.Add(Me.lblKazeiShiireKingaku9)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput4.Controls.Add(Me.lblHeaderKingaku4)
        Me.pnlInput4.Controls.Add(Me.lblFGx4)
        Me.pnlInput4.Location = New System.Drawing.Point(0, 501)
        Me.pnlInput4.Name = "pnlInput4"
        Me.pnlInput4.Size = New System.Drawing.Size(1132, 198)
        Me.pnlInput4.TabIndex = 3
        '
        'lblFx4
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblFx4.Appearance = appearance12
        Me.lblFx4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx4.Location = New System.Drawing.Point(847, 34)
        Me.lblFx4.Name = "lblFx4"
        Me.lblFx4.Size = New System.Drawing.Size(139, 38)
        Me.lblFx4.TabIndex = 2028
        Me.lblFx4.Text = "課税仕入高"
        '
        'lblGx4x1
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Bottom"
        Me.lblGx4x1.Appearance = appearance13
        Me.lblGx4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGx4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGx4x1.JustifyFull = True
    End Sub

End Class
