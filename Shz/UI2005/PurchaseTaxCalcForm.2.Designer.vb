Partial Class frmShz10PerT05x03x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.pnlInput3.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput3.Location = New System.Drawing.Point(1, 862)
        Me.pnlInput3.Name = "pnlInput3"
        Me.pnlInput3.Size = New System.Drawing.Size(932, 476)
        Me.pnlInput3.TabIndex = 3
        '
        'txtKingaku14_2
        '
        Me.txtKingaku14_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku14_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku14_2.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku14_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku14_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku14_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku14_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku14_2.Location = New System.Drawing.Point(712, 243)
        Me.txtKingaku14_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku14_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku14_2.Name = "txtKingaku14_2"
        Me.txtKingaku14_2.ReadOnly = True
        Me.txtKingaku14_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku14_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku14_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku14_2.TabIndex = 32
        Me.txtKingaku14_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku14_2.Value = Nothing
        '
        'txtKingaku12_2
        '
        Me.txtKingaku12_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku12_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku12_2.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku12_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku12_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku12_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku12_2.Location = New System.Drawing.Point(712, 130)
        Me.txtKingaku12_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku12_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku12_2.Name = "txtKingaku12_2"
        Me.txtKingaku12_2.ReadOnly = True
        Me.txtKingaku12_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku12_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku12_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12_2.TabIndex = 30
        Me.txtKingaku12_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku12_2.Value = Nothing
        '
        'txtKingaku12_1
        '
        Me.txtKingaku12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku12_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku12_1.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku12_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku12_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku12_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku12_1.Location = New System.Drawing.Point(444, 130)
        Me.txtKingaku12_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku12_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku12_1.Name = "txtKingaku12_1"
        Me.txtKingaku12_1.ReadOnly = True
        Me.txtKingaku12_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku12_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku12_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12_1.TabIndex = 29
        Me.txtKingaku12_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku12_1.Value = Nothing
        '
        'lblKingaku17x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKingaku17x2.Appearance = Appearance1
        Me.lblKingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku17x2.Location = New System.Drawing.Point(41, 436)
        Me.lblKingaku17x2.Name = "lblKingaku17x2"
        Me.lblKingaku17x2.Size = New System.Drawing.Size(328, 30)
        Me.lblKingaku17x2.TabIndex = 2128
        Me.lblKingaku17x2.Text = "(⑫＋⑭＋⑮±⑯)"
        '
        'lblKingaku11_2Yen
        '
        Me.lblKingaku11_2Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11_2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11_2Yen.Location = New System.Drawing.Point(909, 61)
        Me.lblKingaku11_2Yen.Name = "lblKingaku11_2Yen"
        Me.lblKingaku11_2Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku11_2Yen.TabIndex = 2110
        Me.lblKingaku11_2Yen.Text = "円"
        '
        'lblKingaku11_1Yen
        '
        Me.lblKingaku11_1Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11_1Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11_1Yen.Location = New System.Drawing.Point(630, 60)
        Me.lblKingaku11_1Yen.Name = "lblKingaku11_1Yen"
        Me.lblKingaku11_1Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku11_1Yen.TabIndex = 2109
        Me.lblKingaku11_1Yen.Text = "円"
        '
        'txtKingaku13_2
        '
        Me.txtKingaku13_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku13_2.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku13_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku13_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13_2.Location = New System.Drawing.Point(712, 187)
        Me.txtKingaku13_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku13_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku13_2.Name = "txtKingaku13_2"
        Me.txtKingaku13_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku13_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku13_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13_2.TabIndex = 31
        Me.txtKingaku13_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku13_2.Value = Nothing
        '
        'txtKingaku18
        '
        Me.txtKingaku18.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku18.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku18.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku18.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku18.Location = New System.Drawing.Point(712, 424)
        Me.txtKingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku18.Name = "txtKingaku18"
        Me.txtKingaku18.ReadOnly = True
        Me.txtKingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku18.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku18.TabIndex = 38
        Me.txtKingaku18.TabStop = False
        Me.txtKingaku18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku18.Value = Nothing
        '
        'lblKingaku18No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKingaku18No.Appearance = Appearance2
        Me.lblKingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku18No.Location = New System.Drawing.Point(652, 400)
        Me.lblKingaku18No.Name = "lblKingaku18No"
        Me.lblKingaku18No.Size = New System.Drawing.Size(20, 72)
        Me.lblKingaku18No.TabIndex = 2124
        Me.lblKingaku18No.Text = "⑱"
        '
        'txtKingaku17
        '
        Me.txtKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku17.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku17.Location = New System.Drawing.Point(444, 424)
        Me.txtKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku17.Name = "txtKingaku17"
        Me.txtKingaku17.ReadOnly = True
        Me.txtKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku17.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku17.TabIndex = 37
        Me.txtKingaku17.TabStop = False
        Me.txtKingaku17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku17.Value = Nothing
        '
        'txtKingaku16_1
        '
        Me.txtKingaku16_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku16_1.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku16_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku16_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku16_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku16_1.Location = New System.Drawing.Point(444, 357)
        Me.txtKingaku16_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku16_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku16_1.Name = "txtKingaku16_1"
        Me.txtKingaku16_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku16_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku16_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16_1.TabIndex = 35
        Me.txtKingaku16_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku16_1.Value = Nothing
        '
        'txtKingaku16_2
        '
        Me.txtKingaku16_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku16_2.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku16_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku16_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku16_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku16_2.Location = New System.Drawing.Point(712, 357)
        Me.txtKingaku16_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku16_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku16_2.Name = "txtKingaku16_2"
        Me.txtKingaku16_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku16_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku16_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16_2.TabIndex = 36
        Me.txtKingaku16_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku16_2.Value = Nothing
        '
        'txtKingaku15_1
        '
        Me.txtKingaku15_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku15_1.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku15_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku15_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku15_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku15_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku15_1.Location = New System.Drawing.Point(444, 301)
        Me.txtKingaku15_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku15_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku15_1.Name = "txtKingaku15_1"
        Me.txtKingaku15_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku15_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku15_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku15_1.TabIndex = 33
        Me.txtKingaku15_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku15_1.Value = Nothing
        '
        'txtKingaku15_2
        '
        Me.txtKingaku15_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku15_2.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku15_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku15_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku15_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku15_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku15_2.Location = New System.Drawing.Point(712, 301)
        Me.txtKingaku15_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku15_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku15_2.Name = "txtKingaku15_2"
        Me.txtKingaku15_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku15_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku15_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku15_2.TabIndex = 34
        Me.txtKingaku15_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku15_2.Value = Nothing
        '
        'txtKingaku11_1
        '
        Me.txtKingaku11_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku11_1.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku11_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku11_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11_1.Location = New System.Drawing.Point(444, 73)
        Me.txtKingaku11_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku11_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku11_1.Name = "txtKingaku11_1"
        Me.txtKingaku11_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku11_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku11_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11_1.TabIndex = 27
        Me.txtKingaku11_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku11_1.Value = Nothing
        '
        'lblKingaku16x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKingaku16x1.Appearance = Appearance3
        Me.lblKingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblKingaku16x1.JustifyFull = True
        Me.lblKingaku16x1.Location = New System.Drawing.Point(64, 342)
        Me.lblKingaku16x1.Name = "lblKingaku16x1"
        Me.lblKingaku16x1.Size = New System.Drawing.Size(307, 26)
        Me.lblKingaku16x1.TabIndex = 2116
        Me.lblKingaku16x1.Text = "納税義務の免除を受けない(受ける)こととなった"
        '
        'txtKingaku11_2
        '
        Me.txtKingaku11_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku11_2.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKingaku11_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku11_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku11_2.Location = New System.Drawing.Point(712, 73)
        Me.txtKingaku11_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku11_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku11_2.Name = "txtKingaku11_2"
        Me.txtKingaku11_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.MoveToNextCell, GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.MoveUp})
        Me.txtKingaku11_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku11_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11_2.TabIndex = 28
        Me.txtKingaku11_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku11_2.Value = Nothing
        '
        'lblKingaku16x2
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblKingaku16x2.Appearance = Appearance4
        Me.lblKingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblKingaku16x2.JustifyFull = True
        Me.lblKingaku16x2.Location = New System.Drawing.Point(64, 372)
        Me.lblKingaku16x2.Name = "lblKingaku16x2"
        Me.lblKingaku16x2.Size = New System.Drawing.Size(307, 26)
        Me.lblKingaku16x2.TabIndex = 2115
        Me.lblKingaku16x2.Text = "場合における消費税額の調整(加算又は減算)額"
        '
        'lblKingaku15
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku15.Appearance = Appearance5
        Me.lblKingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku15.JustifyFull = True
        Me.lblKingaku15.Location = New System.Drawing.Point(64, 285)
        Me.lblKingaku15.Name = "lblKingaku15"
        Me.lblKingaku15.Size = New System.Drawing.Size(307, 56)
        Me.lblKingaku15.TabIndex = 2114
        Me.lblKingaku15.Text = "課税貨物に係る消費税額"
        '
        'lblKingaku14
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKingaku14.Appearance = Appearance6
        Me.lblKingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku14.JustifyFull = True
        Me.lblKingaku14.Location = New System.Drawing.Point(64, 228)
        Me.lblKingaku14.Name = "lblKingaku14"
        Me.lblKingaku14.Size = New System.Drawing.Size(307, 56)
        Me.lblKingaku14.TabIndex = 2113
        Me.lblKingaku14.Text = "特定課税仕入れに係る消費税額"
        '
        'lblKingaku13
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku13.Appearance = Appearance7
        Me.lblKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku13.JustifyFull = True
        Me.lblKingaku13.Location = New System.Drawing.Point(64, 171)
        Me.lblKingaku13.Name = "lblKingaku13"
        Me.lblKingaku13.Size = New System.Drawing.Size(307, 56)
        Me.lblKingaku13.TabIndex = 2112
        Me.lblKingaku13.Text = "特定課税仕入れに係る支払対価の額"
        '
        'lblKingaku12
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKingaku12.Appearance = Appearance8
        Me.lblKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku12.JustifyFull = True
        Me.lblKingaku12.Location = New System.Drawing.Point(64, 114)
        Me.lblKingaku12.Name = "lblKingaku12"
    End Sub

End Class
