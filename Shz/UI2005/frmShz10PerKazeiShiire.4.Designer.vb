Partial Class frmShz10PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.lblKazeiShiireZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi11.Location = New System.Drawing.Point(210, 97)
        Me.lblKazeiShiireZeikomi11.Name = "lblKazeiShiireZeikomi11"
        Me.lblKazeiShiireZeikomi11.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiShiireZeikomi11.TabIndex = 1791
        Me.lblKazeiShiireZeikomi11.Text = "円 Ｘ 6.3 / 108"
        '
        'pnlKazeiShiireKaribarai13
        '
        Me.pnlKazeiShiireKaribarai13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai13.Controls.Add(Me.lblKazeiShiireKaribarai13)
        Me.pnlKazeiShiireKaribarai13.Controls.Add(Me.txtKazeiShiireKaribarai13)
        Me.pnlKazeiShiireKaribarai13.Location = New System.Drawing.Point(24, 351)
        Me.pnlKazeiShiireKaribarai13.Name = "pnlKazeiShiireKaribarai13"
        Me.pnlKazeiShiireKaribarai13.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiShiireKaribarai13.TabIndex = 47
        '
        'lblKazeiShiireKaribarai13
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKaribarai13.Appearance = Appearance18
        Me.lblKazeiShiireKaribarai13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai13.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiShiireKaribarai13.Name = "lblKazeiShiireKaribarai13"
        Me.lblKazeiShiireKaribarai13.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiShiireKaribarai13.TabIndex = 539
        Me.lblKazeiShiireKaribarai13.Text = "１０％分の仮払消費税等"
        '
        'txtKazeiShiireKaribarai13
        '
        Me.txtKazeiShiireKaribarai13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai13.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireKaribarai13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai13.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiShiireKaribarai13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai13.Name = "txtKazeiShiireKaribarai13"
        Me.txtKazeiShiireKaribarai13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireKaribarai13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKaribarai13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai13.TabIndex = 47
        Me.txtKazeiShiireKaribarai13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai13.Value = Nothing
        '
        'lblKazeiShiireKingaku13
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13.Appearance = Appearance19
        Me.lblKazeiShiireKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiShiireKingaku13.Location = New System.Drawing.Point(415, 352)
        Me.lblKazeiShiireKingaku13.Name = "lblKazeiShiireKingaku13"
        Me.lblKazeiShiireKingaku13.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiShiireKingaku13.TabIndex = 1896
        Me.lblKazeiShiireKingaku13.Text = "（１円未満の端数切捨て）"
        '
        'lblKazeiShiireKingaku11x2
        '
        Me.lblKazeiShiireKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11x2.Location = New System.Drawing.Point(8, 151)
        Me.lblKazeiShiireKingaku11x2.Name = "lblKazeiShiireKingaku11x2"
        Me.lblKazeiShiireKingaku11x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiShiireKingaku11x2.TabIndex = 1814
        Me.lblKazeiShiireKingaku11x2.Text = "分欄の金額に輸入取引以外の取引に係る仮払消費税等"
        '
        'txtKazeiShiireZeikomi11
        '
        Me.txtKazeiShiireZeikomi11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireZeikomi11.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireZeikomi11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi11.Location = New System.Drawing.Point(68, 92)
        Me.txtKazeiShiireZeikomi11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireZeikomi11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireZeikomi11.Name = "txtKazeiShiireZeikomi11"
        Me.txtKazeiShiireZeikomi11.ReadOnly = True
        Me.txtKazeiShiireZeikomi11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireZeikomi11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireZeikomi11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi11.TabIndex = 42
        Me.txtKazeiShiireZeikomi11.TabStop = False
        Me.txtKazeiShiireZeikomi11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku11x1
        '
        Me.lblKazeiShiireKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11x1.Location = New System.Drawing.Point(8, 134)
        Me.lblKazeiShiireKingaku11x1.Name = "lblKazeiShiireKingaku11x1"
        Me.lblKazeiShiireKingaku11x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiShiireKingaku11x1.TabIndex = 1815
        Me.lblKazeiShiireKingaku11x1.Text = "　税抜経理方式によっている場合、⑩旧税率6.3%適用"
        '
        'txtKazeiShiireZeikomi12
        '
        Me.txtKazeiShiireZeikomi12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireZeikomi12.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireZeikomi12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi12.Location = New System.Drawing.Point(68, 244)
        Me.txtKazeiShiireZeikomi12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireZeikomi12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireZeikomi12.Name = "txtKazeiShiireZeikomi12"
        Me.txtKazeiShiireZeikomi12.ReadOnly = True
        Me.txtKazeiShiireZeikomi12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireZeikomi12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireZeikomi12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi12.TabIndex = 45
        Me.txtKazeiShiireZeikomi12.TabStop = False
        Me.txtKazeiShiireZeikomi12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku11
        '
        Me.txtKazeiShiireKingaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku11.Location = New System.Drawing.Point(633, 105)
        Me.txtKazeiShiireKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku11.Name = "txtKazeiShiireKingaku11"
        Me.txtKazeiShiireKingaku11.ReadOnly = True
        Me.txtKazeiShiireKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireKingaku11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku11.TabIndex = 43
        Me.txtKazeiShiireKingaku11.TabStop = False
        Me.txtKazeiShiireKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku12
        '
        Me.txtKazeiShiireKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12.Location = New System.Drawing.Point(633, 257)
        Me.txtKazeiShiireKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku12.Name = "txtKazeiShiireKingaku12"
        Me.txtKazeiShiireKingaku12.ReadOnly = True
        Me.txtKazeiShiireKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireKingaku12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12.TabIndex = 46
        Me.txtKazeiShiireKingaku12.TabStop = False
        Me.txtKazeiShiireKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlInput4
        '
        Me.pnlInput4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku7F)
        Me.pnlInput4.Controls.Add(Me.txtKazeiShiireKingaku8F)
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
        Me.pnlInput4.Controls.Add(Me.lbl1001x4)
        Me.pnlInput4.Controls.Add(Me.lbl0930x4)
        Me.pnlInput4.Controls.Add(Me.lblFx4x1)
        Me.pnlInput4.Controls.Add(Me.lblFx4x2)
        Me.pnlInput4.Controls.Add(Me.lblEx4x2)
        Me.pnlInput4.Controls.Add(Me.lblEx4x1)
        Me.pnlInput4.Controls.Add(Me.lblDx4x1)
        Me.pnlInput4.Controls.Add(Me.lblDx4x2)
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
        Me.pnlInput4.Location = New System.Drawing.Point(0, 501)
        Me.pnlInput4.Name = "pnlInput4"
        Me.pnlInput4.Size = New System.Drawing.Size(989, 198)
        Me.pnlInput4.TabIndex = 67
        '
        'txtKazeiShiireKingaku9E
        '
        Me.txtKazeiShiireKingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireKingaku9E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9E.Location = New System.Drawing.Point(706, 164)
        Me.txtKazeiShiireKingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9E.Name = "txtKazeiShiireKingaku9E"
        Me.txtKazeiShiireKingaku9E.ReadOnly = True
        Me.txtKazeiShiireKingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireKingaku9E.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9E.TabIndex = 35
        Me.txtKazeiShiireKingaku9E.TabStop = False
        Me.txtKazeiShiireKingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku9E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku9D
        '
        Me.txtKazeiShiireKingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireKingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9D.Location = New System.Drawing.Point(563, 164)
        Me.txtKazeiShiireKingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9D.Name = "txtKazeiShiireKingaku9D"
        Me.txtKazeiShiireKingaku9D.ReadOnly = True
        Me.txtKazeiShiireKingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireKingaku9D.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9D.TabIndex = 34
        Me.txtKazeiShiireKingaku9D.TabStop = False
        Me.txtKazeiShiireKingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku9D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku7E
        '
        Me.txtKazeiShiireKingaku7E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7E.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireKingaku7E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7E.Location = New System.Drawing.Point(705, 82)
        Me.txtKazeiShiireKingaku7E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7E.Name = "txtKazeiShiireKingaku7E"
        Me.txtKazeiShiireKingaku7E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireKingaku7E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku7E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7E.TabIndex = 27
        Me.txtKazeiShiireKingaku7E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku7D
        '
        Me.txtKazeiShiireKingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7D.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithInitialValue
        Me.txtKazeiShiireKingaku7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7D.Location = New System.Drawing.Point(562, 82)
        Me.txtKazeiShiireKingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7D.Name = "txtKazeiShiireKingaku7D"
        Me.txtKazeiShiireKingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.ArithmeticAdditional, GrapeCity.Win.Input.KeyActions.Accept, GrapeCity.Win.Input.KeyActions.Cancel})
        Me.txtKazeiShiireKingaku7D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7D.TabIndex = 26
        Me.txtKazeiShiireKingaku7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine49.TabIndex = 1976
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(415, 74)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine54.TabIndex = 2005
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(845, 32)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine11.TabIndex = 1978
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(702, 10)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine9.TabIndex = 1977
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(987, 1)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 205)
        Me.JalnorexLine42.TabIndex = 2004
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine24.TabIndex = 1911
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine16.TabIndex = 1888
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine15.TabIndex = 1887
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine5.TabIndex = 1914
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 240)
        Me.JalnorexLine51.TabIndex = 1999
        Me.JalnorexLine51.TabStop = False
        '
        'lbl1001x4
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Bottom"
        Me.lbl1001x4.Appearance = Appearance20
        Me.lbl1001x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
