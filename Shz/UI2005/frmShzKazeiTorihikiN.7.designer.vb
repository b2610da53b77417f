Partial Public Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine185
        '
        Me.JalnorexLine185.Name = "JalnorexLine185"
        Me.JalnorexLine185.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine185.TabIndex = 1236
        Me.JalnorexLine185.TabStop = False
        '
        'JalnorexLine184
        '
        Me.JalnorexLine184.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine184.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine184.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine184.Location = New System.Drawing.Point(35, 139)
        Me.JalnorexLine184.Name = "JalnorexLine184"
        Me.JalnorexLine184.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine184.TabIndex = 1235
        Me.JalnorexLine184.TabStop = False
        '
        'JalnorexLine183
        '
        Me.JalnorexLine183.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine183.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine183.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine183.Location = New System.Drawing.Point(35, 261)
        Me.JalnorexLine183.Name = "JalnorexLine183"
        Me.JalnorexLine183.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine183.TabIndex = 1234
        Me.JalnorexLine183.TabStop = False
        '
        'JalnorexLine182
        '
        Me.JalnorexLine182.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine182.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine182.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine182.Location = New System.Drawing.Point(35, 477)
        Me.JalnorexLine182.Name = "JalnorexLine182"
        Me.JalnorexLine182.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine182.TabIndex = 1233
        Me.JalnorexLine182.TabStop = False
        '
        'JalnorexLine181
        '
        Me.JalnorexLine181.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine181.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine181.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine181.Location = New System.Drawing.Point(35, 453)
        Me.JalnorexLine181.Name = "JalnorexLine181"
        Me.JalnorexLine181.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine181.TabIndex = 1232
        Me.JalnorexLine181.TabStop = False
        '
        'JalnorexLine180
        '
        Me.JalnorexLine180.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine180.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine180.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine180.Location = New System.Drawing.Point(35, 429)
        Me.JalnorexLine180.Name = "JalnorexLine180"
        Me.JalnorexLine180.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine180.TabIndex = 1231
        Me.JalnorexLine180.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine179.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine179.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine179.Location = New System.Drawing.Point(35, 405)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine179.TabIndex = 1230
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine178
        '
        Me.JalnorexLine178.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine178.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine178.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine178.Location = New System.Drawing.Point(35, 381)
        Me.JalnorexLine178.Name = "JalnorexLine178"
        Me.JalnorexLine178.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine178.TabIndex = 1229
        Me.JalnorexLine178.TabStop = False
        '
        'JalnorexLine177
        '
        Me.JalnorexLine177.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine177.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine177.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine177.Location = New System.Drawing.Point(35, 357)
        Me.JalnorexLine177.Name = "JalnorexLine177"
        Me.JalnorexLine177.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine177.TabIndex = 1228
        Me.JalnorexLine177.TabStop = False
        '
        'JalnorexLine176
        '
        Me.JalnorexLine176.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine176.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine176.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine176.Location = New System.Drawing.Point(35, 333)
        Me.JalnorexLine176.Name = "JalnorexLine176"
        Me.JalnorexLine176.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine176.TabIndex = 1227
        Me.JalnorexLine176.TabStop = False
        '
        'JalnorexLine175
        '
        Me.JalnorexLine175.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine175.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine175.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine175.Location = New System.Drawing.Point(35, 309)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine175.TabIndex = 1226
        Me.JalnorexLine175.TabStop = False
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine174.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine174.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine174.Location = New System.Drawing.Point(35, 285)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine174.TabIndex = 1225
        Me.JalnorexLine174.TabStop = False
        '
        'JalnorexLine173
        '
        Me.JalnorexLine173.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine173.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine173.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine173.Location = New System.Drawing.Point(35, 573)
        Me.JalnorexLine173.Name = "JalnorexLine173"
        Me.JalnorexLine173.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine173.TabIndex = 1224
        Me.JalnorexLine173.TabStop = False
        '
        'JalnorexLine172
        '
        Me.JalnorexLine172.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine172.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine172.Location = New System.Drawing.Point(35, 549)
        Me.JalnorexLine172.Name = "JalnorexLine172"
        Me.JalnorexLine172.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine172.TabIndex = 1223
        Me.JalnorexLine172.TabStop = False
        '
        'JalnorexLine171
        '
        Me.JalnorexLine171.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine171.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine171.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine171.Location = New System.Drawing.Point(35, 525)
        Me.JalnorexLine171.Name = "JalnorexLine171"
        Me.JalnorexLine171.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine171.TabIndex = 1222
        Me.JalnorexLine171.TabStop = False
        '
        'JalnorexLine170
        '
        Me.JalnorexLine170.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine170.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine170.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine170.Location = New System.Drawing.Point(35, 501)
        Me.JalnorexLine170.Name = "JalnorexLine170"
        Me.JalnorexLine170.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine170.TabIndex = 1221
        Me.JalnorexLine170.TabStop = False
        '
        'JalnorexLine169
        '
        Me.JalnorexLine169.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine169.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine169.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine169.Location = New System.Drawing.Point(35, 789)
        Me.JalnorexLine169.Name = "JalnorexLine169"
        Me.JalnorexLine169.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine169.TabIndex = 1220
        Me.JalnorexLine169.TabStop = False
        '
        'JalnorexLine168
        '
        Me.JalnorexLine168.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine168.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine168.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine168.Location = New System.Drawing.Point(35, 669)
        Me.JalnorexLine168.Name = "JalnorexLine168"
        Me.JalnorexLine168.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine168.TabIndex = 1219
        Me.JalnorexLine168.TabStop = False
        '
        'JalnorexLine167
        '
        Me.JalnorexLine167.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine167.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine167.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine167.Location = New System.Drawing.Point(35, 645)
        Me.JalnorexLine167.Name = "JalnorexLine167"
        Me.JalnorexLine167.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine167.TabIndex = 1218
        Me.JalnorexLine167.TabStop = False
        '
        'JalnorexLine166
        '
        Me.JalnorexLine166.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine166.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine166.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine166.Location = New System.Drawing.Point(35, 621)
        Me.JalnorexLine166.Name = "JalnorexLine166"
        Me.JalnorexLine166.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine166.TabIndex = 1217
        Me.JalnorexLine166.TabStop = False
        '
        'JalnorexLine165
        '
        Me.JalnorexLine165.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine165.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine165.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine165.Location = New System.Drawing.Point(35, 597)
        Me.JalnorexLine165.Name = "JalnorexLine165"
        Me.JalnorexLine165.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine165.TabIndex = 1216
        Me.JalnorexLine165.TabStop = False
        '
        'txtKamokuName1
        '
        Me.txtKamokuName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuName1.HighlightText = True
        Me.txtKamokuName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKamokuName1.IsEqualizeText = True
        Me.txtKamokuName1.Location = New System.Drawing.Point(43, 695)
        Me.txtKamokuName1.MaxLength = 16
        Me.txtKamokuName1.Name = "txtKamokuName1"
        Me.txtKamokuName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKamokuName1.Size = New System.Drawing.Size(134, 21)
        Me.txtKamokuName1.TabIndex = 85
        Me.txtKamokuName1.Text = "科     目     名"
        '
        'txtKamokuName2
        '
        Me.txtKamokuName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuName2.HighlightText = True
        Me.txtKamokuName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKamokuName2.IsEqualizeText = True
        Me.txtKamokuName2.Location = New System.Drawing.Point(43, 719)
        Me.txtKamokuName2.MaxLength = 16
        Me.txtKamokuName2.Name = "txtKamokuName2"
        Me.txtKamokuName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKamokuName2.Size = New System.Drawing.Size(134, 21)
        Me.txtKamokuName2.TabIndex = 89
        Me.txtKamokuName2.Text = "科   目  名   ＠"
        '
        'txtKamokuName3
        '
        Me.txtKamokuName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuName3.HighlightText = True
        Me.txtKamokuName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKamokuName3.IsEqualizeText = True
        Me.txtKamokuName3.Location = New System.Drawing.Point(43, 743)
        Me.txtKamokuName3.MaxLength = 16
        Me.txtKamokuName3.Name = "txtKamokuName3"
        Me.txtKamokuName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKamokuName3.Size = New System.Drawing.Size(134, 21)
        Me.txtKamokuName3.TabIndex = 93
        Me.txtKamokuName3.Text = "科  目 名 ＠  ＠"
        '
        'JalnorexLine164
        '
        Me.JalnorexLine164.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine164.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine164.LineType = Framework.UI.JalnorexLine.LineTypes.DottedBox
        Me.JalnorexLine164.Location = New System.Drawing.Point(34, 741)
        Me.JalnorexLine164.Name = "JalnorexLine164"
        Me.JalnorexLine164.Size = New System.Drawing.Size(151, 25)
        Me.JalnorexLine164.TabIndex = 1215
        Me.JalnorexLine164.TabStop = False
        '
        'JalnorexLine163
        '
        Me.JalnorexLine163.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine163.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine163.LineType = Framework.UI.JalnorexLine.LineTypes.DottedBox
        Me.JalnorexLine163.Location = New System.Drawing.Point(34, 717)
        Me.JalnorexLine163.Name = "JalnorexLine163"
        Me.JalnorexLine163.Size = New System.Drawing.Size(151, 25)
        Me.JalnorexLine163.TabIndex = 1214
        Me.JalnorexLine163.TabStop = False
        '
        'JalnorexLine162
        '
        Me.JalnorexLine162.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine162.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine162.LineType = Framework.UI.JalnorexLine.LineTypes.DottedBox
        Me.JalnorexLine162.Location = New System.Drawing.Point(34, 693)
        Me.JalnorexLine162.Name = "JalnorexLine162"
        Me.JalnorexLine162.Size = New System.Drawing.Size(151, 25)
        Me.JalnorexLine162.TabIndex = 1213
        Me.JalnorexLine162.TabStop = False
        '
        'txtMiSeijyukuKajyuShunyuC
        '
        Me.txtMiSeijyukuKajyuShunyuC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMiSeijyukuKajyuShunyuC.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtMiSeijyukuKajyuShunyuC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMiSeijyukuKajyuShunyuC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMiSeijyukuKajyuShunyuC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMiSeijyukuKajyuShunyuC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMiSeijyukuKajyuShunyuC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMiSeijyukuKajyuShunyuC.Location = New System.Drawing.Point(545, 117)
        Me.txtMiSeijyukuKajyuShunyuC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtMiSeijyukuKajyuShunyuC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtMiSeijyukuKajyuShunyuC.Name = "txtMiSeijyukuKajyuShunyuC"
        Me.txtMiSeijyukuKajyuShunyuC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMiSeijyukuKajyuShunyuC.Size = New System.Drawing.Size(160, 21)
        Me.txtMiSeijyukuKajyuShunyuC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMiSeijyukuKajyuShunyuC.TabIndex = 15
        Me.txtMiSeijyukuKajyuShunyuC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtMiSeijyukuKajyuShunyuC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMiSeijyukuKajyuShunyuC.Value = Nothing
        '
        'lblHi
        '
        Me.lblHi.AutoSize = True
        Me.lblHi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHi.Location = New System.Drawing.Point(10, 704)
        Me.lblHi.Name = "lblHi"
        Me.lblHi.Size = New System.Drawing.Size(21, 17)
        Me.lblHi.TabIndex = 1197
        Me.lblHi.Text = "費"
        '
        'lblKei
        '
        Me.lblKei.AutoSize = True
        Me.lblKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKei.Location = New System.Drawing.Point(10, 448)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(21, 17)
        Me.lblKei.TabIndex = 1196
        Me.lblKei.Text = "経"
        '
        'lblShunyuKingaku
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShunyuKingaku.Appearance = Appearance3
        Me.lblShunyuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku.Location = New System.Drawing.Point(0, -1)
        Me.lblShunyuKingaku.Name = "lblShunyuKingaku"
        Me.lblShunyuKingaku.Size = New System.Drawing.Size(35, 238)
        Me.lblShunyuKingaku.TabIndex = 1195
        Me.lblShunyuKingaku.Text = "収" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine153.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine153.LineType = Framework.UI.JalnorexLine.LineTypes.SingleDottedBottom
        Me.JalnorexLine153.Location = New System.Drawing.Point(544, 904)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(162, 21)
        Me.JalnorexLine153.TabIndex = 1188
        Me.JalnorexLine153.TabStop = False
        '
        'JalnorexLine154
        '
        Me.JalnorexLine154.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine154.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine154.LineType = Framework.UI.JalnorexLine.LineTypes.SingleDottedBottom
        Me.JalnorexLine154.Location = New System.Drawing.Point(381, 862)
        Me.JalnorexLine154.Name = "JalnorexLine154"
        Me.JalnorexLine154.Size = New System.Drawing.Size(162, 38)
        Me.JalnorexLine154.TabIndex = 1187
        Me.JalnorexLine154.TabStop = False
        '
        'txtKeihiTotalA
        '
        Me.txtKeihiTotalA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeihiTotalA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeihiTotalA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKeihiTotalA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeihiTotalA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKeihiTotalA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeihiTotalA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeihiTotalA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKeihiTotalA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKeihiTotalA.Location = New System.Drawing.Point(219, 902)
        Me.txtKeihiTotalA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKeihiTotalA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKeihiTotalA.Name = "txtKeihiTotalA"
        Me.txtKeihiTotalA.ReadOnly = True
        Me.txtKeihiTotalA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeihiTotalA.Size = New System.Drawing.Size(160, 21)
        Me.txtKeihiTotalA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeihiTotalA.TabIndex = 112
        Me.txtKeihiTotalA.TabStop = False
        Me.txtKeihiTotalA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKeihiTotalA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeihiTotalA.Value = Nothing
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine158.LineType = Framework.UI.JalnorexLine.LineTypes.DottedBox
        Me.JalnorexLine158.Location = New System.Drawing.Point(543, 900)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(164, 26)
        Me.JalnorexLine158.TabIndex = 1181
        Me.JalnorexLine158.TabStop = False
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine160.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine160.LineType = Framework.UI.JalnorexLine.LineTypes.DottedBox
        Me.JalnorexLine160.Location = New System.Drawing.Point(217, 900)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(164, 26)
        Me.JalnorexLine160.TabIndex = 1179
        Me.JalnorexLine160.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine136.LineType = Framework.UI.JalnorexLine.LineTypes.SingleDottedBottom
        Me.JalnorexLine136.Location = New System.Drawing.Point(544, 862)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(162, 38)
        Me.JalnorexLine136.TabIndex = 1178
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine138.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine138.LineType = Framework.UI.JalnorexLine.LineTypes.SingleDottedBottom
        Me.JalnorexLine138.Location = New System.Drawing.Point(544, 838)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine138.TabIndex = 1176
        Me.JalnorexLine138.TabStop = False
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine139.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine139.LineType = Framework.UI.JalnorexLine.LineTypes.SingleDottedBottom
        Me.JalnorexLine139.Location = New System.Drawing.Point(381, 838)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine139.TabIndex = 1175
        Me.JalnorexLine139.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine140.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine140.LineType = Framework.UI.JalnorexLine.LineTypes.SingleDottedBottom
        Me.JalnorexLine140.Location = New System.Drawing.Point(544, 814)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(163, 23)
        Me.JalnorexLine140.TabIndex = 1174
        Me.JalnorexLine140.TabStop = False
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine141.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine141.LineType = Framework.UI.JalnorexLine.LineTypes.SingleDottedBottom
        Me.JalnorexLine141.Location = New System.Drawing.Point(381, 814)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine141.TabIndex = 1173
        Me.JalnorexLine141.TabStop = False
        '
        'txtKajuGyumaIkuseihiA
        '
        Me.txtKajuGyumaIkuseihiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKajuGyumaIkuseihiA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKajuGyumaIkuseihiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKajuGyumaIkuseihiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKajuGyumaIkuseihiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKajuGyumaIkuseihiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKajuGyumaIkuseihiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKajuGyumaIkuseihiA.Location = New System.Drawing.Point(219, 863)
        Me.txtKajuGyumaIkuseihiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKajuGyumaIkuseihiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKajuGyumaIkuseihiA.Name = "txtKajuGyumaIkuseihiA"
        Me.txtKajuGyumaIkuseihiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKajuGyumaIkuseihiA.Size = New System.Drawing.Size(160, 36)
        Me.txtKajuGyumaIkuseihiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKajuGyumaIkuseihiA.TabIndex = 109
        Me.txtKajuGyumaIkuseihiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKajuGyumaIkuseihiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKajuGyumaIkuseihiA.Value = Nothing
        '
        'txtNosanTanaIgaiKimatuA
        '
        Me.txtNosanTanaIgaiKimatuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNosanTanaIgaiKimatuA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtNosanTanaIgaiKimatuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaIgaiKimatuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaIgaiKimatuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNosanTanaIgaiKimatuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaIgaiKimatuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNosanTanaIgaiKimatuA.Location = New System.Drawing.Point(219, 839)
        Me.txtNosanTanaIgaiKimatuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNosanTanaIgaiKimatuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNosanTanaIgaiKimatuA.Name = "txtNosanTanaIgaiKimatuA"
        Me.txtNosanTanaIgaiKimatuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNosanTanaIgaiKimatuA.Size = New System.Drawing.Size(160, 21)
        Me.txtNosanTanaIgaiKimatuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaIgaiKimatuA.TabIndex = 106
        Me.txtNosanTanaIgaiKimatuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNosanTanaIgaiKimatuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNosanTanaIgaiKimatuA.Value = Nothing
        '
        'txtNosanTanaIgaiKishuA
        '
        Me.txtNosanTanaIgaiKishuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNosanTanaIgaiKishuA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtNosanTanaIgaiKishuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaIgaiKishuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaIgaiKishuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNosanTanaIgaiKishuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaIgaiKishuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNosanTanaIgaiKishuA.Location = New System.Drawing.Point(219, 815)
        Me.txtNosanTanaIgaiKishuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNosanTanaIgaiKishuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNosanTanaIgaiKishuA.Name = "txtNosanTanaIgaiKishuA"
        Me.txtNosanTanaIgaiKishuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNosanTanaIgaiKishuA.Size = New System.Drawing.Size(160, 21)
        Me.txtNosanTanaIgaiKishuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaIgaiKishuA.TabIndex = 105
        Me.txtNosanTanaIgaiKishuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNosanTanaIgaiKishuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNosanTanaIgaiKishuA.Value = Nothing
    End Sub

End Class
