Partial Class frmShz8PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnC2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnC1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnB2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnB1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnA2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnA1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1Komoku)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku7x2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD4)
        Me.pnlInput3Sub1.Location = New System.Drawing.Point(0, 524)
        Me.pnlInput3Sub1.Name = "pnlInput3Sub1"
        Me.pnlInput3Sub1.Size = New System.Drawing.Size(823, 290)
        Me.pnlInput3Sub1.TabIndex = 4
        '
        'lblInput3Sub1KbnDUnit1
        '
        Me.lblInput3Sub1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnDUnit1.Location = New System.Drawing.Point(751, 45)
        Me.lblInput3Sub1KbnDUnit1.Name = "lblInput3Sub1KbnDUnit1"
        Me.lblInput3Sub1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnDUnit1.TabIndex = 1784
        Me.lblInput3Sub1KbnDUnit1.Text = "円"
        '
        'lblInput3Sub1KbnCUnit1
        '
        Me.lblInput3Sub1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnCUnit1.Location = New System.Drawing.Point(605, 45)
        Me.lblInput3Sub1KbnCUnit1.Name = "lblInput3Sub1KbnCUnit1"
        Me.lblInput3Sub1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnCUnit1.TabIndex = 1783
        Me.lblInput3Sub1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub1KbnBUnit1
        '
        Me.lblInput3Sub1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnBUnit1.Location = New System.Drawing.Point(457, 45)
        Me.lblInput3Sub1KbnBUnit1.Name = "lblInput3Sub1KbnBUnit1"
        Me.lblInput3Sub1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnBUnit1.TabIndex = 1782
        Me.lblInput3Sub1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub1KbnAUnit1
        '
        Me.lblInput3Sub1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnAUnit1.Location = New System.Drawing.Point(310, 45)
        Me.lblInput3Sub1KbnAUnit1.Name = "lblInput3Sub1KbnAUnit1"
        Me.lblInput3Sub1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnAUnit1.TabIndex = 1781
        Me.lblInput3Sub1KbnAUnit1.Text = "円"
        '
        'lblTani
        '
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(804, 70)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(16, 8)
        Me.lblTani.TabIndex = 564
        Me.lblTani.Text = "％"
        '
        'txtFhyo5_2Kingaku11C
        '
        Me.txtFhyo5_2Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11C.Location = New System.Drawing.Point(475, 255)
        Me.txtFhyo5_2Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11C.Name = "txtFhyo5_2Kingaku11C"
        Me.txtFhyo5_2Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku11C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11C.TabIndex = 51
        Me.txtFhyo5_2Kingaku11C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku11C.Value = Nothing
        '
        'txtFhyo5_2Kingaku11B
        '
        Me.txtFhyo5_2Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11B.Location = New System.Drawing.Point(328, 255)
        Me.txtFhyo5_2Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11B.Name = "txtFhyo5_2Kingaku11B"
        Me.txtFhyo5_2Kingaku11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku11B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11B.TabIndex = 50
        Me.txtFhyo5_2Kingaku11B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku11B.Value = Nothing
        '
        'txtFhyo5_2Kingaku11A
        '
        Me.txtFhyo5_2Kingaku11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11A.Location = New System.Drawing.Point(181, 255)
        Me.txtFhyo5_2Kingaku11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11A.Name = "txtFhyo5_2Kingaku11A"
        Me.txtFhyo5_2Kingaku11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku11A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11A.TabIndex = 49
        Me.txtFhyo5_2Kingaku11A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku11A.Value = Nothing
        '
        'txtFhyo5_2Kingaku10C
        '
        Me.txtFhyo5_2Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10C.Location = New System.Drawing.Point(475, 214)
        Me.txtFhyo5_2Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10C.Name = "txtFhyo5_2Kingaku10C"
        Me.txtFhyo5_2Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku10C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10C.TabIndex = 46
        Me.txtFhyo5_2Kingaku10C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku10C.Value = Nothing
        '
        'txtFhyo5_2Kingaku10B
        '
        Me.txtFhyo5_2Kingaku10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10B.Location = New System.Drawing.Point(328, 214)
        Me.txtFhyo5_2Kingaku10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10B.Name = "txtFhyo5_2Kingaku10B"
        Me.txtFhyo5_2Kingaku10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku10B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10B.TabIndex = 45
        Me.txtFhyo5_2Kingaku10B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku10B.Value = Nothing
        '
        'txtFhyo5_2Kingaku10A
        '
        Me.txtFhyo5_2Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10A.Location = New System.Drawing.Point(181, 214)
        Me.txtFhyo5_2Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10A.Name = "txtFhyo5_2Kingaku10A"
        Me.txtFhyo5_2Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku10A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10A.TabIndex = 44
        Me.txtFhyo5_2Kingaku10A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku10A.Value = Nothing
        '
        'txtFhyo5_2Kingaku9C
        '
        Me.txtFhyo5_2Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9C.Location = New System.Drawing.Point(475, 173)
        Me.txtFhyo5_2Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9C.Name = "txtFhyo5_2Kingaku9C"
        Me.txtFhyo5_2Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku9C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9C.TabIndex = 41
        Me.txtFhyo5_2Kingaku9C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku9C.Value = Nothing
        '
        'txtFhyo5_2Kingaku9B
        '
        Me.txtFhyo5_2Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9B.Location = New System.Drawing.Point(328, 173)
        Me.txtFhyo5_2Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9B.Name = "txtFhyo5_2Kingaku9B"
        Me.txtFhyo5_2Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku9B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9B.TabIndex = 40
        Me.txtFhyo5_2Kingaku9B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku9B.Value = Nothing
        '
        'txtFhyo5_2Kingaku9A
        '
        Me.txtFhyo5_2Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9A.Location = New System.Drawing.Point(181, 173)
        Me.txtFhyo5_2Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9A.Name = "txtFhyo5_2Kingaku9A"
        Me.txtFhyo5_2Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku9A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9A.TabIndex = 39
        Me.txtFhyo5_2Kingaku9A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku9A.Value = Nothing
        '
        'txtFhyo5_2Kingaku11DWariai
        '
        Me.txtFhyo5_2Kingaku11DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku11DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11DWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku11DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku11DWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku11DWariai.Location = New System.Drawing.Point(769, 255)
        Me.txtFhyo5_2Kingaku11DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku11DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11DWariai.Name = "txtFhyo5_2Kingaku11DWariai"
        Me.txtFhyo5_2Kingaku11DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku11DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku11DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku11DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11DWariai.TabIndex = 53
        Me.txtFhyo5_2Kingaku11DWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku11DWariai.Value = Nothing
        '
        'txtFhyo5_2Kingaku10DWariai
        '
        Me.txtFhyo5_2Kingaku10DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku10DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10DWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku10DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku10DWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku10DWariai.Location = New System.Drawing.Point(769, 214)
        Me.txtFhyo5_2Kingaku10DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku10DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10DWariai.Name = "txtFhyo5_2Kingaku10DWariai"
        Me.txtFhyo5_2Kingaku10DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku10DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku10DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku10DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10DWariai.TabIndex = 48
        Me.txtFhyo5_2Kingaku10DWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku10DWariai.Value = Nothing
        '
        'txtFhyo5_2Kingaku9DWariai
        '
        Me.txtFhyo5_2Kingaku9DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku9DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9DWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku9DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku9DWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku9DWariai.Location = New System.Drawing.Point(769, 173)
        Me.txtFhyo5_2Kingaku9DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku9DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9DWariai.Name = "txtFhyo5_2Kingaku9DWariai"
        Me.txtFhyo5_2Kingaku9DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku9DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku9DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku9DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9DWariai.TabIndex = 43
        Me.txtFhyo5_2Kingaku9DWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku9DWariai.Value = Nothing
        '
        'txtFhyo5_2Kingaku8DWariai
        '
        Me.txtFhyo5_2Kingaku8DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku8DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8DWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku8DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku8DWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku8DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku8DWariai.Location = New System.Drawing.Point(769, 132)
        Me.txtFhyo5_2Kingaku8DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku8DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8DWariai.Name = "txtFhyo5_2Kingaku8DWariai"
        Me.txtFhyo5_2Kingaku8DWariai.ReadOnly = True
    End Sub

End Class
