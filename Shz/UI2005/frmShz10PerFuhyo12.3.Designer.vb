Partial Class frmShz10PerFuhyo12
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''Designer のサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo1_2Kingaku2X
        '
        Me.txtFhyo1_2Kingaku2X.Name = "txtFhyo1_2Kingaku2X"
        Me.txtFhyo1_2Kingaku2X.ReadOnly = True
        Me.txtFhyo1_2Kingaku2X.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku2X.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku2X.TabIndex = 13
        Me.txtFhyo1_2Kingaku2X.TabStop = False
        Me.txtFhyo1_2Kingaku2X.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku2X.Value = Nothing
        '
        'txtFhyo1_2Kingaku2C
        '
        Me.txtFhyo1_2Kingaku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku2C.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku2C.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku2C.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku2C.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku2C.Location = New System.Drawing.Point(504, 129)
        Me.txtFhyo1_2Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku2C.Name = "txtFhyo1_2Kingaku2C"
        Me.txtFhyo1_2Kingaku2C.ReadOnly = True
        Me.txtFhyo1_2Kingaku2C.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku2C.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku2C.TabIndex = 12
        Me.txtFhyo1_2Kingaku2C.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku2C.Value = Nothing
        '
        'txtFhyo1_2Kingaku2B
        '
        Me.txtFhyo1_2Kingaku2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku2B.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku2B.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku2B.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku2B.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku2B.Location = New System.Drawing.Point(343, 129)
        Me.txtFhyo1_2Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku2B.Name = "txtFhyo1_2Kingaku2B"
        Me.txtFhyo1_2Kingaku2B.ReadOnly = True
        Me.txtFhyo1_2Kingaku2B.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku2B.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku2B.TabIndex = 11
        Me.txtFhyo1_2Kingaku2B.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku2B.Value = Nothing
        '
        'txtFhyo1_2Kingaku2A
        '
        Me.txtFhyo1_2Kingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku2A.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku2A.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku2A.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku2A.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku2A.Location = New System.Drawing.Point(182, 129)
        Me.txtFhyo1_2Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku2A.Name = "txtFhyo1_2Kingaku2A"
        Me.txtFhyo1_2Kingaku2A.ReadOnly = True
        Me.txtFhyo1_2Kingaku2A.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku2A.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku2A.TabIndex = 10
        Me.txtFhyo1_2Kingaku2A.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku2A.Value = Nothing
        '
        'lblFhyo1_2Kingaku2No
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku2No.Appearance = Appearance23
        Me.lblFhyo1_2Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku2No.Location = New System.Drawing.Point(159, 124)
        Me.lblFhyo1_2Kingaku2No.Name = "lblFhyo1_2Kingaku2No"
        Me.lblFhyo1_2Kingaku2No.Size = New System.Drawing.Size(18, 35)
        Me.lblFhyo1_2Kingaku2No.TabIndex = 903
        Me.lblFhyo1_2Kingaku2No.Text = "②"
        '
        'lblFhyo1_2Kingaku2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku2.Appearance = Appearance24
        Me.lblFhyo1_2Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku2.JustifyFull = True
        Me.lblFhyo1_2Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku2.Location = New System.Drawing.Point(3, 124)
        Me.lblFhyo1_2Kingaku2.Name = "lblFhyo1_2Kingaku2"
        Me.lblFhyo1_2Kingaku2.Size = New System.Drawing.Size(154, 35)
        Me.lblFhyo1_2Kingaku2.TabIndex = 902
        Me.lblFhyo1_2Kingaku2.Text = "消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopDash
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 121)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 901
        Me.JalnorexLine53.TabStop = False
        '
        'txtFhyo1_2Kingaku1_2X
        '
        Me.txtFhyo1_2Kingaku1_2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku1_2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku1_2X.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku1_2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku1_2X.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1_2X.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1_2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku1_2X.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1_2X.Location = New System.Drawing.Point(665, 90)
        Me.txtFhyo1_2Kingaku1_2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku1_2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku1_2X.Name = "txtFhyo1_2Kingaku1_2X"
        Me.txtFhyo1_2Kingaku1_2X.ReadOnly = True
        Me.txtFhyo1_2Kingaku1_2X.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku1_2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku1_2X.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1_2X.TabIndex = 9
        Me.txtFhyo1_2Kingaku1_2X.TabStop = False
        Me.txtFhyo1_2Kingaku1_2X.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku1_2X.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopDash
        Me.JalnorexLine52.Location = New System.Drawing.Point(24, 81)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine52.TabIndex = 894
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo1_2Kingaku5_2x2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku5_2x2.Appearance = Appearance10
        Me.lblFhyo1_2Kingaku5_2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku5_2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku5_2x2.JustifyFull = True
        Me.lblFhyo1_2Kingaku5_2x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku5_2x2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku5_2x2.Location = New System.Drawing.Point(71, 340)
        Me.lblFhyo1_2Kingaku5_2x2.Name = "lblFhyo1_2Kingaku5_2x2"
        Me.lblFhyo1_2Kingaku5_2x2.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_2Kingaku5_2x2.TabIndex = 889
        Me.lblFhyo1_2Kingaku5_2x2.Text = "れの返還等対"
        '
        'lblFhyo1_2Kingaku5_2x3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku5_2x3.Appearance = Appearance11
        Me.lblFhyo1_2Kingaku5_2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku5_2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku5_2x3.JustifyFull = True
        Me.lblFhyo1_2Kingaku5_2x3.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku5_2x3.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku5_2x3.Location = New System.Drawing.Point(72, 352)
        Me.lblFhyo1_2Kingaku5_2x3.Name = "lblFhyo1_2Kingaku5_2x3"
        Me.lblFhyo1_2Kingaku5_2x3.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_2Kingaku5_2x3.TabIndex = 888
        Me.lblFhyo1_2Kingaku5_2x3.Text = "価に係る税額"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rightダブル
        Me.JalnorexLine49.Location = New System.Drawing.Point(70, 286)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine49.TabIndex = 886
        Me.JalnorexLine49.TabStop = False
        '
        'txtFhyo1_2Kingaku7X
        '
        Me.txtFhyo1_2Kingaku7X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku7X.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku7X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7X.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7X.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku7X.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7X.Location = New System.Drawing.Point(664, 415)
        Me.txtFhyo1_2Kingaku7X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku7X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku7X.Name = "txtFhyo1_2Kingaku7X"
        Me.txtFhyo1_2Kingaku7X.ReadOnly = True
        Me.txtFhyo1_2Kingaku7X.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku7X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku7X.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7X.TabIndex = 39
        Me.txtFhyo1_2Kingaku7X.TabStop = False
        Me.txtFhyo1_2Kingaku7X.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku7X.Value = Nothing
        '
        'txtFhyo1_2Kingaku7C
        '
        Me.txtFhyo1_2Kingaku7C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku7C.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku7C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7C.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7C.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku7C.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7C.Location = New System.Drawing.Point(503, 415)
        Me.txtFhyo1_2Kingaku7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku7C.Name = "txtFhyo1_2Kingaku7C"
        Me.txtFhyo1_2Kingaku7C.ReadOnly = True
        Me.txtFhyo1_2Kingaku7C.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku7C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku7C.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7C.TabIndex = 38
        Me.txtFhyo1_2Kingaku7C.TabStop = False
        Me.txtFhyo1_2Kingaku7C.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku7C.Value = Nothing
        '
        'txtFhyo1_2Kingaku7B
        '
        Me.txtFhyo1_2Kingaku7B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku7B.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku7B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7B.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7B.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku7B.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7B.Location = New System.Drawing.Point(342, 415)
        Me.txtFhyo1_2Kingaku7B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku7B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku7B.Name = "txtFhyo1_2Kingaku7B"
        Me.txtFhyo1_2Kingaku7B.ReadOnly = True
        Me.txtFhyo1_2Kingaku7B.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku7B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku7B.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7B.TabIndex = 37
        Me.txtFhyo1_2Kingaku7B.TabStop = False
        Me.txtFhyo1_2Kingaku7B.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku7B.Value = Nothing
        '
        'txtFhyo1_2Kingaku7A
        '
        Me.txtFhyo1_2Kingaku7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku7A.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku7A.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7A.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku7A.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku7A.Location = New System.Drawing.Point(181, 415)
        Me.txtFhyo1_2Kingaku7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku7A.Name = "txtFhyo1_2Kingaku7A"
        Me.txtFhyo1_2Kingaku7A.ReadOnly = True
        Me.txtFhyo1_2Kingaku7A.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku7A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku7A.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku7A.TabIndex = 36
        Me.txtFhyo1_2Kingaku7A.TabStop = False
        Me.txtFhyo1_2Kingaku7A.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku7A.Value = Nothing
        '
        'txtFhyo1_2Kingaku6X
        '
        Me.txtFhyo1_2Kingaku6X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku6X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku6X.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku6X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku6X.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku6X.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku6X.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku6X.Location = New System.Drawing.Point(664, 374)
        Me.txtFhyo1_2Kingaku6X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku6X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku6X.Name = "txtFhyo1_2Kingaku6X"
        Me.txtFhyo1_2Kingaku6X.ReadOnly = True
        Me.txtFhyo1_2Kingaku6X.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku6X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku6X.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6X.TabIndex = 35
        Me.txtFhyo1_2Kingaku6X.TabStop = False
        Me.txtFhyo1_2Kingaku6X.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku6X.Value = Nothing
        '
        'txtFhyo1_2Kingaku6C
        '
        Me.txtFhyo1_2Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku6C.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku6C.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_2Kingaku6C.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku6C.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_2Kingaku6C.Location = New System.Drawing.Point(503, 374)
        Me.txtFhyo1_2Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku6C.Name = "txtFhyo1_2Kingaku6C"
        Me.txtFhyo1_2Kingaku6C.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku6C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku6C.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6C.TabIndex = 34
        Me.txtFhyo1_2Kingaku6C.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku6C.Value = Nothing
        '
        'txtFhyo1_2Kingaku6B
        '
        Me.txtFhyo1_2Kingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku6B.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku6B.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_2Kingaku6B.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku6B.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_2Kingaku6B.Location = New System.Drawing.Point(342, 374)
        Me.txtFhyo1_2Kingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku6B.Name = "txtFhyo1_2Kingaku6B"
        Me.txtFhyo1_2Kingaku6B.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.OffsetTab, Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtFhyo1_2Kingaku6B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku6B.Spin = New Global.GrapeCity.Win.Input.Spin(0, 1, True, True, Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6B.TabIndex = 33
        Me.txtFhyo1_2Kingaku6B.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku6B.Value = Nothing
        '
        'txtFhyo1_2Kingaku6A
        '
        Me.txtFhyo1_2Kingaku6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku6A.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtFhyo1_2Kingaku6A.DisplayFormat = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_2Kingaku6A.DropDown = New Global.GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Normal, False, Global.GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku6A.Format = New Global.GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    End Sub
End Class
