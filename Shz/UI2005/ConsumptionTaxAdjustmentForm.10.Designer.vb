Partial Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku22C
        '
        Me.txtFhyo5_2Kingaku22C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku22C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22C.Location = New System.Drawing.Point(645, 56)
        Me.txtFhyo5_2Kingaku22C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22C.Name = "txtFhyo5_2Kingaku22C"
        Me.txtFhyo5_2Kingaku22C.ReadOnly = True
        Me.txtFhyo5_2Kingaku22C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Enter1, GrapeCity.Win.Input.KeyActions.Enter2})
        Me.txtFhyo5_2Kingaku22C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22C.TabIndex = 95
        Me.txtFhyo5_2Kingaku22C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku22C.Value = Nothing
        '
        'txtFhyo5_2Kingaku22B
        '
        Me.txtFhyo5_2Kingaku22B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22B.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22B.Location = New System.Drawing.Point(502, 56)
        Me.txtFhyo5_2Kingaku22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22B.Name = "txtFhyo5_2Kingaku22B"
        Me.txtFhyo5_2Kingaku22B.ReadOnly = True
        Me.txtFhyo5_2Kingaku22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Enter1, GrapeCity.Win.Input.KeyActions.Enter2})
        Me.txtFhyo5_2Kingaku22B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22B.TabIndex = 94
        Me.txtFhyo5_2Kingaku22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku22B.Value = Nothing
        '
        'txtFhyo5_2Kingaku22A
        '
        Me.txtFhyo5_2Kingaku22A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22A.Location = New System.Drawing.Point(359, 56)
        Me.txtFhyo5_2Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22A.Name = "txtFhyo5_2Kingaku22A"
        Me.txtFhyo5_2Kingaku22A.ReadOnly = True
        Me.txtFhyo5_2Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Enter1, GrapeCity.Win.Input.KeyActions.Enter2})
        Me.txtFhyo5_2Kingaku22A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22A.TabIndex = 93
        Me.txtFhyo5_2Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku22A.Value = Nothing
        '
        'txtFhyo5_2Kingaku22X
        '
        Me.txtFhyo5_2Kingaku22X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku22X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22X.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku22X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku22X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22X.Location = New System.Drawing.Point(788, 56)
        Me.txtFhyo5_2Kingaku22X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22X.Name = "txtFhyo5_2Kingaku22X"
        Me.txtFhyo5_2Kingaku22X.ReadOnly = True
        Me.txtFhyo5_2Kingaku22X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Enter1, GrapeCity.Win.Input.KeyActions.Enter2})
        Me.txtFhyo5_2Kingaku22X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22X.TabIndex = 96
        Me.txtFhyo5_2Kingaku22X.TabStop = False
        Me.txtFhyo5_2Kingaku22X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku22X.Value = Nothing
        '
        'lblFhyo5_2Kingaku22No
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku22No.Appearance = Appearance98
        Me.lblFhyo5_2Kingaku22No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku22No.Location = New System.Drawing.Point(338, 43)
        Me.lblFhyo5_2Kingaku22No.Name = "lblFhyo5_2Kingaku22No"
        Me.lblFhyo5_2Kingaku22No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku22No.TabIndex = 15
        Me.lblFhyo5_2Kingaku22No.Text = "22"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine78.Location = New System.Drawing.Point(336, 42)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1, 615)
        Me.JalnorexLine78.TabIndex = 687
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine79.TabIndex = 9
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine80.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine80.TabIndex = 5
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine81.TabIndex = 3
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine82.TabIndex = 1
        Me.JalnorexLine82.TabStop = False
        '
        'lblFhyo5_2Kingaku22x2
        '
        Me.lblFhyo5_2Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x2.Location = New System.Drawing.Point(15, 64)
        Me.lblFhyo5_2Kingaku22x2.Name = "lblFhyo5_2Kingaku22x2"
        Me.lblFhyo5_2Kingaku22x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku22x2.TabIndex = 11
        Me.lblFhyo5_2Kingaku22x2.Text = "(⑦F+⑧F)/⑥F ≧75%"
        '
        'lblInput3Sub3x3x2KbnX2
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnX2.Appearance = Appearance99
        Me.lblInput3Sub3x3x2KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnX2.Location = New System.Drawing.Point(788, 22)
        Me.lblInput3Sub3x3x2KbnX2.Name = "lblInput3Sub3x3x2KbnX2"
        Me.lblInput3Sub3x3x2KbnX2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnX2.TabIndex = 8
        Me.lblInput3Sub3x3x2KbnX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x2KbnX1
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnX1.Appearance = Appearance100
        Me.lblInput3Sub3x3x2KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnX1.Location = New System.Drawing.Point(788, 2)
        Me.lblInput3Sub3x3x2KbnX1.Name = "lblInput3Sub3x3x2KbnX1"
        Me.lblInput3Sub3x3x2KbnX1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnX1.TabIndex = 7
        Me.lblInput3Sub3x3x2KbnX1.Text = "旧税率分小計 Ｘ"
        '
        'lblInput3Sub3x3x2KbnC2
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnC2.Appearance = Appearance101
        Me.lblInput3Sub3x3x2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnC2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x3x2KbnC2.Name = "lblInput3Sub3x3x2KbnC2"
        Me.lblInput3Sub3x3x2KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x2KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x2KbnC1
        '
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnC1.Appearance = Appearance102
        Me.lblInput3Sub3x3x2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnC1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x3x2KbnC1.Name = "lblInput3Sub3x3x2KbnC1"
        Me.lblInput3Sub3x3x2KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnC1.TabIndex = 65
        Me.lblInput3Sub3x3x2KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x2KbnB2
        '
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnB2.Appearance = Appearance103
        Me.lblInput3Sub3x3x2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnB2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x3x2KbnB2.Name = "lblInput3Sub3x3x2KbnB2"
        Me.lblInput3Sub3x3x2KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x2KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x2KbnB1
        '
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnB1.Appearance = Appearance104
        Me.lblInput3Sub3x3x2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnB1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x3x2KbnB1.Name = "lblInput3Sub3x3x2KbnB1"
        Me.lblInput3Sub3x3x2KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnB1.TabIndex = 63
        Me.lblInput3Sub3x3x2KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x3x2KbnA2
        '
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnA2.Appearance = Appearance105
        Me.lblInput3Sub3x3x2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnA2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x3x2KbnA2.Name = "lblInput3Sub3x3x2KbnA2"
        Me.lblInput3Sub3x3x2KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x2KbnA2.Text = "Ａ"
        '
        'lblInput3Sub3x3x2KbnA1
        '
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnA1.Appearance = Appearance106
        Me.lblInput3Sub3x3x2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnA1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x3x2KbnA1.Name = "lblInput3Sub3x3x2KbnA1"
        Me.lblInput3Sub3x3x2KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnA1.TabIndex = 58
        Me.lblInput3Sub3x3x2KbnA1.Text = "税率３％適用分"
        '
        'lblInput3Sub3x3x2Keisanshiki1
        '
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2Keisanshiki1.Appearance = Appearance107
        Me.lblInput3Sub3x3x2Keisanshiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2Keisanshiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2Keisanshiki1.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x2Keisanshiki1.Name = "lblInput3Sub3x3x2Keisanshiki1"
        Me.lblInput3Sub3x3x2Keisanshiki1.Size = New System.Drawing.Size(354, 20)
        Me.lblInput3Sub3x3x2Keisanshiki1.TabIndex = 0
        Me.lblInput3Sub3x3x2Keisanshiki1.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine77.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine77.TabIndex = 59
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(2, 655)
        Me.JalnorexLine89.TabIndex = 3
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine90.LineWidth = 2
        Me.JalnorexLine90.Location = New System.Drawing.Point(2, 657)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine90.TabIndex = 2
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine91.LineWidth = 2
        Me.JalnorexLine91.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine91.TabIndex = 1
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine92.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine92.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 659)
        Me.JalnorexLine92.TabIndex = 0
        Me.JalnorexLine92.TabStop = False
        '
        'lblFhyo5_2Kingaku22x4
        '
        Me.lblFhyo5_2Kingaku22x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku22x4.Location = New System.Drawing.Point(188, 48)
        Me.lblFhyo5_2Kingaku22x4.Name = "lblFhyo5_2Kingaku22x4"
        Me.lblFhyo5_2Kingaku22x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku22x4.TabIndex = 12
        Me.lblFhyo5_2Kingaku22x4.Text = "⑭×90%＋(⑬－⑭)×80%"
        '
        'lblFhyo5_2Kingaku22x5
        '
        Appearance108.TextHAlignAsString = "Center"
        Me.lblFhyo5_2Kingaku22x5.Appearance = Appearance108
        Me.lblFhyo5_2Kingaku22x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku22x5.Location = New System.Drawing.Point(186, 67)
        Me.lblFhyo5_2Kingaku22x5.Name = "lblFhyo5_2Kingaku22x5"
        Me.lblFhyo5_2Kingaku22x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku22x5.TabIndex = 14
        Me.lblFhyo5_2Kingaku22x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku22x3
        '
        Me.lblFhyo5_2Kingaku22x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x3.Location = New System.Drawing.Point(161, 60)
        Me.lblFhyo5_2Kingaku22x3.Name = "lblFhyo5_2Kingaku22x3"
        Me.lblFhyo5_2Kingaku22x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku22x3.TabIndex = 13
        Me.lblFhyo5_2Kingaku22x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku22x1
        '
        Me.lblFhyo5_2Kingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x1.Location = New System.Drawing.Point(2, 48)
        Me.lblFhyo5_2Kingaku22x1.Name = "lblFhyo5_2Kingaku22x1"
        Me.lblFhyo5_2Kingaku22x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku22x1.TabIndex = 10
        Me.lblFhyo5_2Kingaku22x1.Text = "第一種事業及び第二種事業"
        '
        'lblInput3Sub3x2x2SubTitle
        '
        Me.lblInput3Sub3x2x2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x2SubTitle.Location = New System.Drawing.Point(32, 1618)
        Me.lblInput3Sub3x2x2SubTitle.Name = "lblInput3Sub3x2x2SubTitle"
        Me.lblInput3Sub3x2x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x2SubTitle.TabIndex = 8
        Me.lblInput3Sub3x2x2SubTitle.Text = "（ロ）２種類の事業で75％以上"
        '
        'lblInput3Sub3x2x1SubTitle
        '
        Me.lblInput3Sub3x2x1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x1SubTitle.Location = New System.Drawing.Point(32, 1498)
        Me.lblInput3Sub3x2x1SubTitle.Name = "lblInput3Sub3x2x1SubTitle"
        Me.lblInput3Sub3x2x1SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x1SubTitle.TabIndex = 9
        Me.lblInput3Sub3x2x1SubTitle.Text = "（イ）１種類の事業で75％以上"
        '
        'lblInput3Sub3x2SubTitle
        '
        Me.lblInput3Sub3x2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2SubTitle.Location = New System.Drawing.Point(20, 1482)
        Me.lblInput3Sub3x2SubTitle.Name = "lblInput3Sub3x2SubTitle"
        Me.lblInput3Sub3x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2SubTitle.TabIndex = 8
        Me.lblInput3Sub3x2SubTitle.Text = "ロ 特例計算を適用する場合"
        '
        'pnlInput3Sub3x2x1
        '
        Me.pnlInput3Sub3x2x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1Keisanshiki2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku21x2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku21x1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku21NoMaruKigo)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnAUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnBUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnCUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnXUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21C)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21B)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21A)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21X)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku21No)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnX2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnX1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnC2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnC1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnB2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnB1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnA2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnA1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1Keisanshiki1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine71)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine72)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine73)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine74)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine75)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine76)
        Me.pnlInput3Sub3x2x1.Location = New System.Drawing.Point(1, 1514)
        Me.pnlInput3Sub3x2x1.Name = "pnlInput3Sub3x2x1"
        Me.pnlInput3Sub3x2x1.Size = New System.Drawing.Size(929, 86)
        Me.pnlInput3Sub3x2x1.TabIndex = 7
        '
        'lblInput3Sub3x3x1Keisanshiki2
        '
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1Keisanshiki2.Appearance = Appearance109
        Me.lblInput3Sub3x3x1Keisanshiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1Keisanshiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1Keisanshiki2.Location = New System.Drawing.Point(2, 22)
        Me.lblInput3Sub3x3x1Keisanshiki2.Name = "lblInput3Sub3x3x1Keisanshiki2"
        Me.lblInput3Sub3x3x1Keisanshiki2.Size = New System.Drawing.Size(354, 20)
        Me.lblInput3Sub3x3x1Keisanshiki2.TabIndex = 1799
        Me.lblInput3Sub3x3x1Keisanshiki2.Text = "（各項のＦ欄については付表５－１のＦ欄を参照のこと）"
        '
        'lblFhyo5_2Kingaku21x2
        '
        Me.lblFhyo5_2Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblFhyo5_2Kingaku21x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku21x2.JustifyPaddingLeft = 10
        Me.lblFhyo5_2Kingaku21x2.JustifyPaddingRight = 10
        Me.lblFhyo5_2Kingaku21x2.Location = New System.Drawing.Point(14, 64)
        Me.lblFhyo5_2Kingaku21x2.Name = "lblFhyo5_2Kingaku21x2"
        Me.lblFhyo5_2Kingaku21x2.Size = New System.Drawing.Size(308, 14)
        Me.lblFhyo5_2Kingaku21x2.TabIndex = 10
        Me.lblFhyo5_2Kingaku21x2.Text = "④×みなし仕入率（90％・80％・70％・60％・50％・40％）"
        '
        'lblFhyo5_2Kingaku21x1
        '
        Me.lblFhyo5_2Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblFhyo5_2Kingaku21x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku21x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku21x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku21x1.Location = New System.Drawing.Point(14, 50)
        Me.lblFhyo5_2Kingaku21x1.Name = "lblFhyo5_2Kingaku21x1"
        Me.lblFhyo5_2Kingaku21x1.Size = New System.Drawing.Size(308, 14)
        Me.lblFhyo5_2Kingaku21x1.TabIndex = 9
        Me.lblFhyo5_2Kingaku21x1.Text = "（⑦F/⑥F･⑧F/⑥F･⑨F/⑥F･⑩F/⑥F･⑪F/⑥F･⑫F/⑥F）≧" & _
    "75％"
        '
        'lblFhyo5_2Kingaku21NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku21NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku21NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku21NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku21NoMaruKigo.Location = New System.Drawing.Point(339, 55)
        Me.lblFhyo5_2Kingaku21NoMaruKigo.Name = "lblFhyo5_2Kingaku21NoMaruKigo"
    End Sub
End Class
