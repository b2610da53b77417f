Partial Public Class frmShz8PerFuhyo52
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        'pnlInput3Sub2
        '
        Me.pnlInput3Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnAUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnBUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnCUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnDUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku12A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku17x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku17x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango17)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku16x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku16x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango16)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17D)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16D)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku15x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku15x2)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku12D)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango15)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango14)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku14x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku14x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango13)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku13x1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku12)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango12)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnD2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnD1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnC2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnC1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnB2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnB1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnA2)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnA1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2Komoku)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku13x2)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku12B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku12C)
        Me.pnlInput3Sub2.Location = New System.Drawing.Point(0, 854)
        Me.pnlInput3Sub2.Name = "pnlInput3Sub2"
        Me.pnlInput3Sub2.Size = New System.Drawing.Size(823, 290)
        Me.pnlInput3Sub2.TabIndex = 5
        '
        'txtFhyo5_2Kingaku17C
        '
        Me.txtFhyo5_2Kingaku17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17C.Location = New System.Drawing.Point(503, 255)
        Me.txtFhyo5_2Kingaku17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17C.Name = "txtFhyo5_2Kingaku17C"
        Me.txtFhyo5_2Kingaku17C.ReadOnly = True
        Me.txtFhyo5_2Kingaku17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku17C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17C.TabIndex = 76
        Me.txtFhyo5_2Kingaku17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17C.Value = Nothing
        '
        'txtFhyo5_2Kingaku17B
        '
        Me.txtFhyo5_2Kingaku17B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku17B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku17B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17B.Location = New System.Drawing.Point(342, 255)
        Me.txtFhyo5_2Kingaku17B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17B.Name = "txtFhyo5_2Kingaku17B"
        Me.txtFhyo5_2Kingaku17B.ReadOnly = True
        Me.txtFhyo5_2Kingaku17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku17B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17B.TabIndex = 75
        Me.txtFhyo5_2Kingaku17B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17B.Value = Nothing
        '
        'txtFhyo5_2Kingaku17A
        '
        Me.txtFhyo5_2Kingaku17A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17A.Location = New System.Drawing.Point(181, 255)
        Me.txtFhyo5_2Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17A.Name = "txtFhyo5_2Kingaku17A"
        Me.txtFhyo5_2Kingaku17A.ReadOnly = True
        Me.txtFhyo5_2Kingaku17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku17A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17A.TabIndex = 74
        Me.txtFhyo5_2Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17A.Value = Nothing
        '
        'txtFhyo5_2Kingaku16C
        '
        Me.txtFhyo5_2Kingaku16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku16C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku16C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16C.Location = New System.Drawing.Point(503, 214)
        Me.txtFhyo5_2Kingaku16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku16C.Name = "txtFhyo5_2Kingaku16C"
        Me.txtFhyo5_2Kingaku16C.ReadOnly = True
        Me.txtFhyo5_2Kingaku16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku16C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16C.TabIndex = 72
        Me.txtFhyo5_2Kingaku16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku16C.Value = Nothing
        '
        'txtFhyo5_2Kingaku16B
        '
        Me.txtFhyo5_2Kingaku16B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku16B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku16B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku16B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku16B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16B.Location = New System.Drawing.Point(342, 214)
        Me.txtFhyo5_2Kingaku16B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku16B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku16B.Name = "txtFhyo5_2Kingaku16B"
        Me.txtFhyo5_2Kingaku16B.ReadOnly = True
        Me.txtFhyo5_2Kingaku16B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku16B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku16B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16B.TabIndex = 71
        Me.txtFhyo5_2Kingaku16B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku16B.Value = Nothing
        '
        'txtFhyo5_2Kingaku16A
        '
        Me.txtFhyo5_2Kingaku16A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku16A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16A.Location = New System.Drawing.Point(181, 214)
        Me.txtFhyo5_2Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku16A.Name = "txtFhyo5_2Kingaku16A"
        Me.txtFhyo5_2Kingaku16A.ReadOnly = True
        Me.txtFhyo5_2Kingaku16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku16A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16A.TabIndex = 70
        Me.txtFhyo5_2Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku16A.Value = Nothing
        '
        'txtFhyo5_2Kingaku15C
        '
        Me.txtFhyo5_2Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15C.Location = New System.Drawing.Point(503, 173)
        Me.txtFhyo5_2Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku15C.Name = "txtFhyo5_2Kingaku15C"
        Me.txtFhyo5_2Kingaku15C.ReadOnly = True
        Me.txtFhyo5_2Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku15C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15C.TabIndex = 68
        Me.txtFhyo5_2Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15C.Value = Nothing
        '
        'txtFhyo5_2Kingaku15B
        '
        Me.txtFhyo5_2Kingaku15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku15B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku15B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15B.Location = New System.Drawing.Point(342, 173)
        Me.txtFhyo5_2Kingaku15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku15B.Name = "txtFhyo5_2Kingaku15B"
        Me.txtFhyo5_2Kingaku15B.ReadOnly = True
        Me.txtFhyo5_2Kingaku15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku15B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15B.TabIndex = 67
        Me.txtFhyo5_2Kingaku15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15B.Value = Nothing
        '
        'txtFhyo5_2Kingaku15A
        '
        Me.txtFhyo5_2Kingaku15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku15A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15A.Location = New System.Drawing.Point(181, 173)
        Me.txtFhyo5_2Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku15A.Name = "txtFhyo5_2Kingaku15A"
        Me.txtFhyo5_2Kingaku15A.ReadOnly = True
        Me.txtFhyo5_2Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku15A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15A.TabIndex = 66
        Me.txtFhyo5_2Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15A.Value = Nothing
        '
        'txtFhyo5_2Kingaku14C
        '
        Me.txtFhyo5_2Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14C.Location = New System.Drawing.Point(503, 132)
        Me.txtFhyo5_2Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14C.Name = "txtFhyo5_2Kingaku14C"
        Me.txtFhyo5_2Kingaku14C.ReadOnly = True
        Me.txtFhyo5_2Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku14C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14C.TabIndex = 64
        Me.txtFhyo5_2Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14C.Value = Nothing
        '
        'txtFhyo5_2Kingaku14B
        '
        Me.txtFhyo5_2Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14B.Location = New System.Drawing.Point(342, 132)
        Me.txtFhyo5_2Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14B.Name = "txtFhyo5_2Kingaku14B"
        Me.txtFhyo5_2Kingaku14B.ReadOnly = True
        Me.txtFhyo5_2Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku14B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14B.TabIndex = 63
        Me.txtFhyo5_2Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14B.Value = Nothing
        '
        'txtFhyo5_2Kingaku14A
        '
        Me.txtFhyo5_2Kingaku14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtFhyo5_2Kingaku14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14A.Location = New System.Drawing.Point(181, 132)
        Me.txtFhyo5_2Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14A.Name = "txtFhyo5_2Kingaku14A"
        Me.txtFhyo5_2Kingaku14A.ReadOnly = True
    End Sub


End Class
