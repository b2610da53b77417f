Partial Public Class frmShzVR030Fuhyo23
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''InitializeComponent() に必要なメソッドです。
    '''このメソッドの内容をコード エディターを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        '
        'pnlKingaku
        '
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKingaku.Controls.Add(Me.lblYen1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku26C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku25C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku24C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku22C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku21C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku20C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku19C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku18C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku17C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku16C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku15C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku14C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku13C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku10C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku9C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku7C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku6C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku5C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku4C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku3C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku2C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku26B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku25B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku24B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku22B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku21B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku20B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku19B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku18B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku17B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku16B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku15B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku14B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku13B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku10B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku26A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku25A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku24A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku22A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku21A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku20A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku19A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku18A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku17A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku16A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku15A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku14A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku13A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_3Kingaku10A)
        Me.pnlKingaku.Controls.Add(Me.lblTotalC1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalC2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(460, 1110)
        Me.pnlKingaku.TabIndex = 2
        '
        'txtFhyo2_3Kingaku23C
        '
        Me.txtFhyo2_3Kingaku23C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku23C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku23C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku23C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku23C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku23C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku23C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku23C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku23C.Location = New System.Drawing.Point(314, 953)
        Me.txtFhyo2_3Kingaku23C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku23C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku23C.Name = "txtFhyo2_3Kingaku23C"
        Me.txtFhyo2_3Kingaku23C.ReadOnly = True
        Me.txtFhyo2_3Kingaku23C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku23C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku23C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku23C.TabIndex = 68
        Me.txtFhyo2_3Kingaku23C.TabStop = False
        Me.txtFhyo2_3Kingaku23C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku23C.Value = Nothing
        '
        'txtFhyo2_3Kingaku23B
        '
        Me.txtFhyo2_3Kingaku23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku23B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku23B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku23B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku23B.Location = New System.Drawing.Point(161, 953)
        Me.txtFhyo2_3Kingaku23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku23B.Name = "txtFhyo2_3Kingaku23B"
        Me.txtFhyo2_3Kingaku23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku23B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku23B.TabIndex = 67
        Me.txtFhyo2_3Kingaku23B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku23B.Value = Nothing
        '
        'txtFhyo2_3Kingaku23A
        '
        Me.txtFhyo2_3Kingaku23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku23A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku23A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku23A.Location = New System.Drawing.Point(8, 953)
        Me.txtFhyo2_3Kingaku23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku23A.Name = "txtFhyo2_3Kingaku23A"
        Me.txtFhyo2_3Kingaku23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku23A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku23A.TabIndex = 66
        Me.txtFhyo2_3Kingaku23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku23A.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(459, 1)
        Me.JalnorexLine56.TabIndex = 903
        Me.JalnorexLine56.TabStop = False
        '
        'txtFhyo2_3Kingaku9B
        '
        Me.txtFhyo2_3Kingaku9B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9B.Location = New System.Drawing.Point(161, 379)
        Me.txtFhyo2_3Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku9B.Name = "txtFhyo2_3Kingaku9B"
        Me.txtFhyo2_3Kingaku9B.ReadOnly = True
        Me.txtFhyo2_3Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku9B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9B.TabIndex = 13
        Me.txtFhyo2_3Kingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku9B.Value = Nothing
        '
        'txtFhyo2_3Kingaku9A
        '
        Me.txtFhyo2_3Kingaku9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku9A.Location = New System.Drawing.Point(8, 379)
        Me.txtFhyo2_3Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku9A.Name = "txtFhyo2_3Kingaku9A"
        Me.txtFhyo2_3Kingaku9A.ReadOnly = True
        Me.txtFhyo2_3Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku9A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku9A.TabIndex = 12
        Me.txtFhyo2_3Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku9A.Value = Nothing
        '
        'txtFhyo2_3Kingaku1B
        '
        Me.txtFhyo2_3Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1B.Location = New System.Drawing.Point(161, 57)
        Me.txtFhyo2_3Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku1B.Name = "txtFhyo2_3Kingaku1B"
        Me.txtFhyo2_3Kingaku1B.ReadOnly = True
        Me.txtFhyo2_3Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku1B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1B.TabIndex = 2
        Me.txtFhyo2_3Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku1B.Value = Nothing
        '
        'txtFhyo2_3Kingaku1A
        '
        Me.txtFhyo2_3Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku1A.Location = New System.Drawing.Point(8, 57)
        Me.txtFhyo2_3Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku1A.Name = "txtFhyo2_3Kingaku1A"
        Me.txtFhyo2_3Kingaku1A.ReadOnly = True
        Me.txtFhyo2_3Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku1A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku1A.TabIndex = 1
        Me.txtFhyo2_3Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku1A.Value = Nothing
        '
        'txtFhyo2_3Kingaku12C
        '
        Me.txtFhyo2_3Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12C.Location = New System.Drawing.Point(314, 502)
        Me.txtFhyo2_3Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku12C.Name = "txtFhyo2_3Kingaku12C"
        Me.txtFhyo2_3Kingaku12C.ReadOnly = True
        Me.txtFhyo2_3Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku12C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12C.TabIndex = 24
        Me.txtFhyo2_3Kingaku12C.TabStop = False
        Me.txtFhyo2_3Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku12C.Value = Nothing
        '
        'txtFhyo2_3Kingaku11C
        '
        Me.txtFhyo2_3Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku11C.Location = New System.Drawing.Point(314, 461)
        Me.txtFhyo2_3Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku11C.Name = "txtFhyo2_3Kingaku11C"
        Me.txtFhyo2_3Kingaku11C.ReadOnly = True
        Me.txtFhyo2_3Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku11C.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku11C.TabIndex = 21
        Me.txtFhyo2_3Kingaku11C.TabStop = False
        Me.txtFhyo2_3Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku11C.Value = Nothing
        '
        'txtFhyo2_3Kingaku12B
        '
        Me.txtFhyo2_3Kingaku12B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku12B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12B.Location = New System.Drawing.Point(161, 502)
        Me.txtFhyo2_3Kingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku12B.Name = "txtFhyo2_3Kingaku12B"
        Me.txtFhyo2_3Kingaku12B.ReadOnly = True
        Me.txtFhyo2_3Kingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku12B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12B.TabIndex = 23
        Me.txtFhyo2_3Kingaku12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku12B.Value = Nothing
        '
        'txtFhyo2_3Kingaku11B
        '
        Me.txtFhyo2_3Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku11B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo2_3Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku11B.Location = New System.Drawing.Point(161, 461)
        Me.txtFhyo2_3Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku11B.Name = "txtFhyo2_3Kingaku11B"
        Me.txtFhyo2_3Kingaku11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku11B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku11B.TabIndex = 20
        Me.txtFhyo2_3Kingaku11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_3Kingaku11B.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine69.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine69.Name = "JalnorexLine69"
    End Sub
End Class
