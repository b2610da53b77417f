Partial Public Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase

    '注意: 次のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKessangaku9
        '
        Me.txtKessangaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessangaku9.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku9.TabIndex = 24
        Me.txtKessangaku9.TabStop = False
        Me.txtKessangaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku9.Value = Nothing
        '
        'txtKessangaku5
        '
        Me.txtKessangaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessangaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku5.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKessangaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKessangaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessangaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessangaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessangaku5.Location = New System.Drawing.Point(277, 265)
        Me.txtKessangaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku5.Name = "txtKessangaku5"
        Me.txtKessangaku5.ReadOnly = True
        Me.txtKessangaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessangaku5.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku5.TabIndex = 12
        Me.txtKessangaku5.TabStop = False
        Me.txtKessangaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku5.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine8.Location = New System.Drawing.Point(453, 455)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine8.TabIndex = 1683
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine7.Location = New System.Drawing.Point(265, 455)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine7.TabIndex = 1682
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine6.Location = New System.Drawing.Point(265, 257)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine6.TabIndex = 1679
        Me.JalnorexLine6.TabStop = False
        '
        'txtKazeiShiireIgai4
        '
        Me.txtKazeiShiireIgai4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai4.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKazeiShiireIgai4.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiireIgai4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai4.Location = New System.Drawing.Point(465, 226)
        Me.txtKazeiShiireIgai4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai4.Name = "txtKazeiShiireIgai4"
        Me.txtKazeiShiireIgai4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireIgai4.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai4.TabIndex = 8
        Me.txtKazeiShiireIgai4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireIgai4.Value = Nothing
        '
        'txtKessangaku4
        '
        Me.txtKessangaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku4.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKessangaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKessangaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku4.Location = New System.Drawing.Point(277, 226)
        Me.txtKessangaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku4.Name = "txtKessangaku4"
        Me.txtKessangaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessangaku4.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku4.TabIndex = 7
        Me.txtKessangaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku4.Value = Nothing
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine19.Location = New System.Drawing.Point(453, 218)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine19.TabIndex = 1608
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine18.Location = New System.Drawing.Point(265, 218)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine18.TabIndex = 1607
        Me.JalnorexLine18.TabStop = False
        '
        'txtKazeiShiiredaka5
        '
        Me.txtKazeiShiiredaka5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka5.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKazeiShiiredaka5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiiredaka5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka5.Location = New System.Drawing.Point(653, 265)
        Me.txtKazeiShiiredaka5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka5.Name = "txtKazeiShiiredaka5"
        Me.txtKazeiShiiredaka5.ReadOnly = True
        Me.txtKazeiShiiredaka5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiiredaka5.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka5.TabIndex = 14
        Me.txtKazeiShiiredaka5.TabStop = False
        Me.txtKazeiShiiredaka5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka5.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine26.Location = New System.Drawing.Point(641, 257)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine26.TabIndex = 1612
        Me.JalnorexLine26.TabStop = False
        '
        'NumberLabel5
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.NumberLabel5.Appearance = Appearance20
        Me.NumberLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel5.Location = New System.Drawing.Point(234, 257)
        Me.NumberLabel5.Name = "NumberLabel5"
        Me.NumberLabel5.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel5.TabIndex = 1611
        Me.NumberLabel5.Text = "⑤"
        '
        'lblKojoTorihikiKingaku1
        '
        Me.lblKojoTorihikiKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTorihikiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTorihikiKingaku1.Location = New System.Drawing.Point(693, 84)
        Me.lblKojoTorihikiKingaku1.Name = "lblKojoTorihikiKingaku1"
        Me.lblKojoTorihikiKingaku1.Size = New System.Drawing.Size(85, 16)
        Me.lblKojoTorihikiKingaku1.TabIndex = 1626
        Me.lblKojoTorihikiKingaku1.Text = "課税仕入高"
        '
        'lblMaruI2
        '
        Me.lblMaruI2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI2.IsEllipse = True
        Me.lblMaruI2.Location = New System.Drawing.Point(486, 66)
        Me.lblMaruI2.Name = "lblMaruI2"
        Me.lblMaruI2.Size = New System.Drawing.Size(19, 19)
        Me.lblMaruI2.TabIndex = 1678
        Me.lblMaruI2.TabStop = False
        Me.lblMaruI2.Text = "イ"
        Me.lblMaruI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(7, 296)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(824, 5)
        Me.JalnorexLine21.TabIndex = 1613
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(7, 495)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(824, 5)
        Me.JalnorexLine36.TabIndex = 1663
        Me.JalnorexLine36.TabStop = False
        '
        'txtKazeiShiireIgai7
        '
        Me.txtKazeiShiireIgai7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai7.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKazeiShiireIgai7.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiireIgai7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai7.Location = New System.Drawing.Point(465, 386)
        Me.txtKazeiShiireIgai7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai7.Name = "txtKazeiShiireIgai7"
        Me.txtKazeiShiireIgai7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireIgai7.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai7.TabIndex = 12
        Me.txtKazeiShiireIgai7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireIgai7.Value = Nothing
        '
        'lblKazeiShiireTitle
        '
        Me.lblKazeiShiireTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireTitle.Location = New System.Drawing.Point(0, 2)
        Me.lblKazeiShiireTitle.Name = "lblKazeiShiireTitle"
        Me.lblKazeiShiireTitle.Size = New System.Drawing.Size(200, 16)
        Me.lblKazeiShiireTitle.TabIndex = 1676
        Me.lblKazeiShiireTitle.Text = "３ 課税仕入れに係る事項"
        '
        'txtKazeiShiireIgai8
        '
        Me.txtKazeiShiireIgai8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai8.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKazeiShiireIgai8.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiireIgai8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai8.Location = New System.Drawing.Point(465, 425)
        Me.txtKazeiShiireIgai8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai8.Name = "txtKazeiShiireIgai8"
        Me.txtKazeiShiireIgai8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireIgai8.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai8.TabIndex = 14
        Me.txtKazeiShiireIgai8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireIgai8.Value = Nothing
        '
        'txtKessangaku8
        '
        Me.txtKessangaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku8.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKessangaku8.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKessangaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku8.Location = New System.Drawing.Point(277, 425)
        Me.txtKessangaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku8.Name = "txtKessangaku8"
        Me.txtKessangaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessangaku8.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku8.TabIndex = 13
        Me.txtKessangaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku8.Value = Nothing
        '
        'txtKazeiShiiredaka9
        '
        Me.txtKazeiShiiredaka9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka9.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKazeiShiiredaka9.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiiredaka9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka9.Location = New System.Drawing.Point(653, 464)
        Me.txtKazeiShiiredaka9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka9.Name = "txtKazeiShiiredaka9"
        Me.txtKazeiShiiredaka9.ReadOnly = True
        Me.txtKazeiShiiredaka9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiiredaka9.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka9.TabIndex = 26
        Me.txtKazeiShiiredaka9.TabStop = False
        Me.txtKazeiShiiredaka9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka9.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine5.Location = New System.Drawing.Point(641, 455)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine5.TabIndex = 1672
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine4.Location = New System.Drawing.Point(453, 417)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine4.TabIndex = 1671
        Me.JalnorexLine4.TabStop = False
        Me.JalnorexLine4.Text = "50,000"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid_Line
        Me.JalnorexLine3.Location = New System.Drawing.Point(265, 417)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine3.TabIndex = 1670
        Me.JalnorexLine3.TabStop = False
        '
        'NumberLabel9
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.NumberLabel9.Appearance = Appearance21
        Me.NumberLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel9.Location = New System.Drawing.Point(234, 455)
        Me.NumberLabel9.Name = "NumberLabel9"
        Me.NumberLabel9.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel9.TabIndex = 1669
        Me.NumberLabel9.Text = "⑨"
        '
        'lblTotal
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = Appearance22
        Me.lblTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.JustifyFull = True
        Me.lblTotal.JustifyPaddingLeft = 50
        Me.lblTotal.JustifyPaddingRight = 50
        Me.lblTotal.Location = New System.Drawing.Point(39, 455)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(196, 40)
        Me.lblTotal.TabIndex = 1668
        Me.lblTotal.Text = "小計"
        '
        'lblMaruI5
        '
        Me.lblMaruI5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI5.IsEllipse = True
        Me.lblMaruI5.Location = New System.Drawing.Point(486, 304)
        Me.lblMaruI5.Name = "lblMaruI5"
        Me.lblMaruI5.Size = New System.Drawing.Size(20, 20)
        Me.lblMaruI5.TabIndex = 1633
        Me.lblMaruI5.TabStop = False
        Me.lblMaruI5.Text = "イ"
        Me.lblMaruI5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoteiShisan
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKoteiShisan.Appearance = Appearance23
        Me.lblKoteiShisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoteiShisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKoteiShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiShisan.JustifyFull = True
        Me.lblKoteiShisan.JustifyPaddingLeft = 20
        Me.lblKoteiShisan.JustifyPaddingRight = 20
        Me.lblKoteiShisan.Location = New System.Drawing.Point(39, 339)
        Me.lblKoteiShisan.Name = "lblKoteiShisan"
        Me.lblKoteiShisan.Size = New System.Drawing.Size(196, 40)
        Me.lblKoteiShisan.TabIndex = 1667
        Me.lblKoteiShisan.Text = "固定資産"
        '
        'lblShiiredaka
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblShiiredaka.Appearance = Appearance24
        Me.lblShiiredaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiiredaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShiiredaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiiredaka.JustifyFull = True
        Me.lblShiiredaka.JustifyPaddingLeft = 20
        Me.lblShiiredaka.JustifyPaddingRight = 20
        Me.lblShiiredaka.Location = New System.Drawing.Point(39, 101)
        Me.lblShiiredaka.Name = "lblShiiredaka"
        Me.lblShiiredaka.Size = New System.Drawing.Size(196, 40)
        Me.lblShiiredaka.TabIndex = 1666
        Me.lblShiiredaka.Text = "商品仕入高等"
        '
        'txtKazeiShiiredaka10
        '
        Me.txtKazeiShiiredaka10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka10.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKazeiShiiredaka10.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiiredaka10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiiredaka10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiiredaka10.Location = New System.Drawing.Point(653, 507)
        Me.txtKazeiShiiredaka10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka10.Name = "txtKazeiShiiredaka10"
        Me.txtKazeiShiiredaka10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiiredaka10.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka10.TabIndex = 15
        Me.txtKazeiShiiredaka10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka10.Value = Nothing
        '
        'txtKessangaku7
        '
        Me.txtKessangaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku7.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKessangaku7.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKessangaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku7.Location = New System.Drawing.Point(277, 386)
        Me.txtKessangaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku7.Name = "txtKessangaku7"
        Me.txtKessangaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessangaku7.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku7.TabIndex = 11
        Me.txtKessangaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku7.Value = Nothing
        '
    End Sub

End Class
