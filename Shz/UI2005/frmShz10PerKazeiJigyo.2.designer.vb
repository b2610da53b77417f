Partial Class frmShz10PerKazeiJigyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtJigyoKazei34D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34D.Location = New System.Drawing.Point(607, 1457)
        Me.txtJigyoKazei34D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34D.Name = "txtJigyoKazei34D"
        Me.txtJigyoKazei34D.ReadOnly = True
        Me.txtJigyoKazei34D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei34D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei34D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34D.TabIndex = 157
        Me.txtJigyoKazei34D.TabStop = False
        Me.txtJigyoKazei34D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34D.Value = Nothing
        '
        'txtJigyoKazei34C
        '
        Me.txtJigyoKazei34C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei34C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei34C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei34C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34C.Location = New System.Drawing.Point(462, 1457)
        Me.txtJigyoKazei34C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34C.Name = "txtJigyoKazei34C"
        Me.txtJigyoKazei34C.ReadOnly = True
        Me.txtJigyoKazei34C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei34C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei34C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34C.TabIndex = 156
        Me.txtJigyoKazei34C.TabStop = False
        Me.txtJigyoKazei34C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34C.Value = Nothing
        '
        'txtJigyoKazei34A
        '
        Me.txtJigyoKazei34A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei34A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei34A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei34A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34A.Location = New System.Drawing.Point(176, 1457)
        Me.txtJigyoKazei34A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34A.Name = "txtJigyoKazei34A"
        Me.txtJigyoKazei34A.ReadOnly = True
        Me.txtJigyoKazei34A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei34A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei34A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34A.TabIndex = 155
        Me.txtJigyoKazei34A.TabStop = False
        Me.txtJigyoKazei34A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34A.Value = Nothing
        '
        'lblCx2
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblCx2.Appearance = Appearance67
        Me.lblCx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblCx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx2.Location = New System.Drawing.Point(460, 54)
        Me.lblCx2.Name = "lblCx2"
        Me.lblCx2.Size = New System.Drawing.Size(142, 16)
        Me.lblCx2.TabIndex = 1237
        Me.lblCx2.Text = "（Ａ－Ｂ）"
        '
        'lblCx3
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblCx3.Appearance = Appearance68
        Me.lblCx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblCx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx3.Location = New System.Drawing.Point(460, 74)
        Me.lblCx3.Name = "lblCx3"
        Me.lblCx3.Size = New System.Drawing.Size(142, 16)
        Me.lblCx3.TabIndex = 1236
        Me.lblCx3.Text = "Ｃ"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine96.LineType = Framework.UI.JalnorexLine.LineTypes.Horz_Up
        Me.JalnorexLine96.Location = New System.Drawing.Point(889, 1408)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine96.TabIndex = 1235
        Me.JalnorexLine96.TabStop = False
        '
        'txtJigyoKazei32F
        '
        Me.txtJigyoKazei32F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei32F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei32F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei32F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32F.Location = New System.Drawing.Point(891, 1373)
        Me.txtJigyoKazei32F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32F.Name = "txtJigyoKazei32F"
        Me.txtJigyoKazei32F.ReadOnly = True
        Me.txtJigyoKazei32F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32F.TabIndex = 153
        Me.txtJigyoKazei32F.TabStop = False
        Me.txtJigyoKazei32F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei32F.Value = Nothing
        '
        'txtJigyoKazei31F
        '
        Me.txtJigyoKazei31F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei31F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei31F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei31F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei31F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei31F.Location = New System.Drawing.Point(891, 1332)
        Me.txtJigyoKazei31F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei31F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei31F.Name = "txtJigyoKazei31F"
        Me.txtJigyoKazei31F.ReadOnly = True
        Me.txtJigyoKazei31F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei31F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei31F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31F.TabIndex = 147
        Me.txtJigyoKazei31F.TabStop = False
        Me.txtJigyoKazei31F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei31F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei31F.Value = Nothing
        '
        'txtJigyoKazei30F
        '
        Me.txtJigyoKazei30F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei30F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei30F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei30F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei30F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei30F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei30F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei30F.Location = New System.Drawing.Point(891, 1291)
        Me.txtJigyoKazei30F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei30F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei30F.Name = "txtJigyoKazei30F"
        Me.txtJigyoKazei30F.ReadOnly = True
        Me.txtJigyoKazei30F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei30F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei30F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30F.TabIndex = 141
        Me.txtJigyoKazei30F.TabStop = False
        Me.txtJigyoKazei30F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei30F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei30F.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Dash
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine5.TabIndex = 68
        Me.JalnorexLine5.TabStop = False
        '
        'lblBx1
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblBx1.Appearance = Appearance11
        Me.lblBx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx1.Location = New System.Drawing.Point(340, 15)
        Me.lblBx1.Name = "lblBx1"
        Me.lblBx1.Size = New System.Drawing.Size(108, 19)
        Me.lblBx1.TabIndex = 919
        Me.lblBx1.Text = "Ａのうち課税"
        '
        'txtJigyoKazei29F
        '
        Me.txtJigyoKazei29F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei29F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei29F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei29F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei29F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei29F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei29F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei29F.Location = New System.Drawing.Point(891, 1250)
        Me.txtJigyoKazei29F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei29F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei29F.Name = "txtJigyoKazei29F"
        Me.txtJigyoKazei29F.ReadOnly = True
        Me.txtJigyoKazei29F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei29F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei29F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei29F.TabIndex = 134
        Me.txtJigyoKazei29F.TabStop = False
        Me.txtJigyoKazei29F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei29F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei29F.Value = Nothing
        '
        'lblBx2
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblBx2.Appearance = Appearance12
        Me.lblBx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx2.Location = New System.Drawing.Point(340, 33)
        Me.lblBx2.Name = "lblBx2"
        Me.lblBx2.Size = New System.Drawing.Size(108, 23)
        Me.lblBx2.TabIndex = 920
        Me.lblBx2.Text = "取引にならな"
        '
        'txtJigyoKazei28F
        '
        Me.txtJigyoKazei28F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei28F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei28F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei28F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei28F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei28F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei28F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei28F.Location = New System.Drawing.Point(891, 1209)
        Me.txtJigyoKazei28F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28F.Name = "txtJigyoKazei28F"
        Me.txtJigyoKazei28F.ReadOnly = True
        Me.txtJigyoKazei28F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei28F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28F.TabIndex = 127
        Me.txtJigyoKazei28F.TabStop = False
        Me.txtJigyoKazei28F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei28F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei28F.Value = Nothing
        '
        'txtJigyoKazei27F
        '
        Me.txtJigyoKazei27F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei27F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei27F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei27F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei27F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei27F.Location = New System.Drawing.Point(891, 1168)
        Me.txtJigyoKazei27F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27F.Name = "txtJigyoKazei27F"
        Me.txtJigyoKazei27F.ReadOnly = True
        Me.txtJigyoKazei27F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei27F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27F.TabIndex = 120
        Me.txtJigyoKazei27F.TabStop = False
        Me.txtJigyoKazei27F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei27F.Value = Nothing
        '
        'txtJigyoKazei26F
        '
        Me.txtJigyoKazei26F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei26F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei26F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei26F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei26F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei26F.Location = New System.Drawing.Point(891, 1127)
        Me.txtJigyoKazei26F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26F.Name = "txtJigyoKazei26F"
        Me.txtJigyoKazei26F.ReadOnly = True
        Me.txtJigyoKazei26F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei26F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei26F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26F.TabIndex = 113
        Me.txtJigyoKazei26F.TabStop = False
        Me.txtJigyoKazei26F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei26F.Value = Nothing
        '
        'txtJigyoKazei25F
        '
        Me.txtJigyoKazei25F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei25F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei25F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei25F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei25F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei25F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei25F.Location = New System.Drawing.Point(891, 1086)
        Me.txtJigyoKazei25F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25F.Name = "txtJigyoKazei25F"
        Me.txtJigyoKazei25F.ReadOnly = True
        Me.txtJigyoKazei25F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei25F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei25F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25F.TabIndex = 106
        Me.txtJigyoKazei25F.TabStop = False
        Me.txtJigyoKazei25F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei25F.Value = Nothing
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine94.LineType = Framework.UI.JalnorexLine.LineTypes.Horz_Up
        Me.JalnorexLine94.Location = New System.Drawing.Point(890, 1037)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine94.TabIndex = 1234
        Me.JalnorexLine94.TabStop = False
        '
        'txtJigyoKazei23F
        '
        Me.txtJigyoKazei23F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei23F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJigyoKazei23F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtJigyoKazei23F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei23F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei23F.Location = New System.Drawing.Point(891, 1004)
        Me.txtJigyoKazei23F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23F.Name = "txtJigyoKazei23F"
        Me.txtJigyoKazei23F.ReadOnly = True
        Me.txtJigyoKazei23F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei23F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei23F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23F.TabIndex = 97
        Me.txtJigyoKazei23F.TabStop = False
        Me.txtJigyoKazei23F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei23F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei23F.Value = Nothing
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine95.LineType = Framework.UI.JalnorexLine.LineTypes.Horz_Up
        Me.JalnorexLine95.Location = New System.Drawing.Point(890, 955)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine95.TabIndex = 1233
        Me.JalnorexLine95.TabStop = False
        '
        'txtJigyoKazei21F
        '
        Me.txtJigyoKazei21F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
    End Sub

End Class
