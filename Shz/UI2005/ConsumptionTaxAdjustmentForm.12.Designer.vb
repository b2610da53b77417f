Partial Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlInput3Sub2
        '
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2Komoku)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku14x2)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13C)
        Me.pnlInput3Sub2.Location = New System.Drawing.Point(0, 954)
        Me.pnlInput3Sub2.Name = "pnlInput3Sub2"
        Me.pnlInput3Sub2.Size = New System.Drawing.Size(823, 331)
        Me.pnlInput3Sub2.TabIndex = 5
        '
        'txtFhyo5_2Kingaku19X
        '
        Me.txtFhyo5_2Kingaku19X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku19X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku19X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku19X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19X.Location = New System.Drawing.Point(664, 295)
        Me.txtFhyo5_2Kingaku19X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19X.Name = "txtFhyo5_2Kingaku19X"
        Me.txtFhyo5_2Kingaku19X.ReadOnly = True
        Me.txtFhyo5_2Kingaku19X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku19X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19X.TabIndex = 84
        Me.txtFhyo5_2Kingaku19X.TabStop = False
        Me.txtFhyo5_2Kingaku19X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku19X.Value = Nothing
        '
        'txtFhyo5_2Kingaku19C
        '
        Me.txtFhyo5_2Kingaku19C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku19C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19C.Location = New System.Drawing.Point(503, 295)
        Me.txtFhyo5_2Kingaku19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19C.Name = "txtFhyo5_2Kingaku19C"
        Me.txtFhyo5_2Kingaku19C.ReadOnly = True
        Me.txtFhyo5_2Kingaku19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku19C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19C.TabIndex = 83
        Me.txtFhyo5_2Kingaku19C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku19C.Value = Nothing
        '
        'txtFhyo5_2Kingaku19B
        '
        Me.txtFhyo5_2Kingaku19B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19B.Location = New System.Drawing.Point(342, 295)
        Me.txtFhyo5_2Kingaku19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19B.Name = "txtFhyo5_2Kingaku19B"
        Me.txtFhyo5_2Kingaku19B.ReadOnly = True
        Me.txtFhyo5_2Kingaku19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku19B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19B.TabIndex = 82
        Me.txtFhyo5_2Kingaku19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku19B.Value = Nothing
        '
        'txtFhyo5_2Kingaku19A
        '
        Me.txtFhyo5_2Kingaku19A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19A.Location = New System.Drawing.Point(181, 295)
        Me.txtFhyo5_2Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19A.Name = "txtFhyo5_2Kingaku19A"
        Me.txtFhyo5_2Kingaku19A.ReadOnly = True
        Me.txtFhyo5_2Kingaku19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19A.TabIndex = 81
        Me.txtFhyo5_2Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku19A.Value = Nothing
        '
        'lblFhyo5_2Kingaku19No
        '
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku19No.Appearance = Appearance102
        Me.lblFhyo5_2Kingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku19No.Location = New System.Drawing.Point(158, 289)
        Me.lblFhyo5_2Kingaku19No.Name = "lblFhyo5_2Kingaku19No"
        Me.lblFhyo5_2Kingaku19No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku19No.TabIndex = 1792
        Me.lblFhyo5_2Kingaku19No.Text = "⑲"
        '
        'lblFhyo5_2Kingaku19x2
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku19x2.Appearance = Appearance101
        Me.lblFhyo5_2Kingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku19x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku19x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku19x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku19x2.Location = New System.Drawing.Point(25, 307)
        Me.lblFhyo5_2Kingaku19x2.Name = "lblFhyo5_2Kingaku19x2"
        Me.lblFhyo5_2Kingaku19x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku19x2.TabIndex = 1791
        Me.lblFhyo5_2Kingaku19x2.Text = "（不動産業）"
        '
        'lblFhyo5_2Kingaku19x1
        '
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku19x1.Appearance = Appearance103
        Me.lblFhyo5_2Kingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku19x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku19x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku19x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku19x1.Location = New System.Drawing.Point(25, 289)
        Me.lblFhyo5_2Kingaku19x1.Name = "lblFhyo5_2Kingaku19x1"
        Me.lblFhyo5_2Kingaku19x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku19x1.TabIndex = 1790
        Me.lblFhyo5_2Kingaku19x1.Text = "第六種事業"
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine115.Location = New System.Drawing.Point(24, 288)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine115.TabIndex = 1789
        Me.JalnorexLine115.TabStop = False
        '
        'txtFhyo5_2Kingaku18C
        '
        Me.txtFhyo5_2Kingaku18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18C.Location = New System.Drawing.Point(503, 255)
        Me.txtFhyo5_2Kingaku18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18C.Name = "txtFhyo5_2Kingaku18C"
        Me.txtFhyo5_2Kingaku18C.ReadOnly = True
        Me.txtFhyo5_2Kingaku18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku18C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18C.TabIndex = 79
        Me.txtFhyo5_2Kingaku18C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku18C.Value = Nothing
        '
        'txtFhyo5_2Kingaku18B
        '
        Me.txtFhyo5_2Kingaku18B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku18B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku18B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18B.Location = New System.Drawing.Point(342, 255)
        Me.txtFhyo5_2Kingaku18B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18B.Name = "txtFhyo5_2Kingaku18B"
        Me.txtFhyo5_2Kingaku18B.ReadOnly = True
        Me.txtFhyo5_2Kingaku18B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku18B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku18B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18B.TabIndex = 78
        Me.txtFhyo5_2Kingaku18B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku18B.Value = Nothing
        '
        'txtFhyo5_2Kingaku18A
        '
        Me.txtFhyo5_2Kingaku18A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18A.Location = New System.Drawing.Point(181, 255)
        Me.txtFhyo5_2Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18A.Name = "txtFhyo5_2Kingaku18A"
        Me.txtFhyo5_2Kingaku18A.ReadOnly = True
        Me.txtFhyo5_2Kingaku18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku18A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18A.TabIndex = 77
        Me.txtFhyo5_2Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku18A.Value = Nothing
        '
        'txtFhyo5_2Kingaku17C
        '
        Me.txtFhyo5_2Kingaku17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17C.Location = New System.Drawing.Point(503, 214)
        Me.txtFhyo5_2Kingaku17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17C.Name = "txtFhyo5_2Kingaku17C"
        Me.txtFhyo5_2Kingaku17C.ReadOnly = True
        Me.txtFhyo5_2Kingaku17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku17C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17C.TabIndex = 75
        Me.txtFhyo5_2Kingaku17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17C.Value = Nothing
        '
        'txtFhyo5_2Kingaku17B
        '
        Me.txtFhyo5_2Kingaku17B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku17B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku17B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17B.Location = New System.Drawing.Point(342, 214)
        Me.txtFhyo5_2Kingaku17B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17B.Name = "txtFhyo5_2Kingaku17B"
        Me.txtFhyo5_2Kingaku17B.ReadOnly = True
        Me.txtFhyo5_2Kingaku17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku17B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17B.TabIndex = 74
        Me.txtFhyo5_2Kingaku17B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17B.Value = Nothing
        '
        'txtFhyo5_2Kingaku17A
        '
        Me.txtFhyo5_2Kingaku17A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17A.Location = New System.Drawing.Point(181, 214)
        Me.txtFhyo5_2Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17A.Name = "txtFhyo5_2Kingaku17A"
        Me.txtFhyo5_2Kingaku17A.ReadOnly = True
        Me.txtFhyo5_2Kingaku17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku17A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17A.TabIndex = 73
        Me.txtFhyo5_2Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17A.Value = Nothing
        '
        'txtFhyo5_2Kingaku16C
        '
        Me.txtFhyo5_2Kingaku16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku16C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku16C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16C.Location = New System.Drawing.Point(503, 173)
        Me.txtFhyo5_2Kingaku16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku16C.Name = "txtFhyo5_2Kingaku16C"
        Me.txtFhyo5_2Kingaku16C.ReadOnly = True
        Me.txtFhyo5_2Kingaku16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku16C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16C.TabIndex = 71
        Me.txtFhyo5_2Kingaku16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku16C.Value = Nothing
        '
        'txtFhyo5_2Kingaku16B
        '
        Me.txtFhyo5_2Kingaku16B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku16B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku16B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntireText
        Me.txtFhyo5_2Kingaku16B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku16B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16B.Location = New System.Drawing.Point(342, 173)
        Me.txtFhyo5_2Kingaku16B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku16B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku16B.Name = "txtFhyo5_2Kingaku16B"
        Me.txtFhyo5_2Kingaku16B.ReadOnly = True
        Me.txtFhyo5_2Kingaku16B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku16B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku16B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16B.TabIndex = 70
        Me.txtFhyo5_2Kingaku16B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku16B.Value = Nothing
        '
        'txtFhyo5_2Kingaku16A
        '
        Me.txtFhyo5_2Kingaku16A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    End Sub

End Class
