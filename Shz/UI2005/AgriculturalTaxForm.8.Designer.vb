Partial Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txtNogyoKazei4E
        '
        Me.txtNogyoKazei4E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei4E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4E.Location = New System.Drawing.Point(748, 304)
        Me.txtNogyoKazei4E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4E.Name = "txtNogyoKazei4E"
        Me.txtNogyoKazei4E.ReadOnly = True
        Me.txtNogyoKazei4E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei4E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei4E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4E.TabIndex = 31
        Me.txtNogyoKazei4E.TabStop = False
        Me.txtNogyoKazei4E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei4E.Value = Nothing
        '
        'txtNogyoKazei4D
        '
        Me.txtNogyoKazei4D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei4D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4D.Location = New System.Drawing.Point(606, 304)
        Me.txtNogyoKazei4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4D.Name = "txtNogyoKazei4D"
        Me.txtNogyoKazei4D.ReadOnly = True
        Me.txtNogyoKazei4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei4D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4D.TabIndex = 30
        Me.txtNogyoKazei4D.TabStop = False
        Me.txtNogyoKazei4D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei4D.Value = Nothing
        '
        'txtNogyoKazei4C
        '
        Me.txtNogyoKazei4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4C.Location = New System.Drawing.Point(462, 304)
        Me.txtNogyoKazei4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4C.Name = "txtNogyoKazei4C"
        Me.txtNogyoKazei4C.ReadOnly = True
        Me.txtNogyoKazei4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei4C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4C.TabIndex = 29
        Me.txtNogyoKazei4C.TabStop = False
        Me.txtNogyoKazei4C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei4C.Value = Nothing
        '
        'txtNogyoKazei4B
        '
        Me.txtNogyoKazei4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei4B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4B.Location = New System.Drawing.Point(319, 304)
        Me.txtNogyoKazei4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4B.Name = "txtNogyoKazei4B"
        Me.txtNogyoKazei4B.ReadOnly = True
        Me.txtNogyoKazei4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei4B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4B.TabIndex = 28
        Me.txtNogyoKazei4B.TabStop = False
        Me.txtNogyoKazei4B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei4B.Value = Nothing
        '
        'txtNogyoKazeiMiseiE
        '
        Me.txtNogyoKazeiMiseiE.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazeiMiseiE.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazeiMiseiE.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiE.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiE.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiMiseiE.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiE.Location = New System.Drawing.Point(748, 263)
        Me.txtNogyoKazeiMiseiE.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazeiMiseiE.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazeiMiseiE.Name = "txtNogyoKazeiMiseiE"
        Me.txtNogyoKazeiMiseiE.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazeiMiseiE.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazeiMiseiE.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiE.TabIndex = 25
        Me.txtNogyoKazeiMiseiE.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiMiseiE.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazeiMiseiE.Value = Nothing
        '
        'txtNogyoKazeiMiseiD
        '
        Me.txtNogyoKazeiMiseiD.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazeiMiseiD.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazeiMiseiD.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiD.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiMiseiD.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiD.Location = New System.Drawing.Point(606, 263)
        Me.txtNogyoKazeiMiseiD.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazeiMiseiD.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazeiMiseiD.Name = "txtNogyoKazeiMiseiD"
        Me.txtNogyoKazeiMiseiD.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazeiMiseiD.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazeiMiseiD.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiD.TabIndex = 24
        Me.txtNogyoKazeiMiseiD.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiMiseiD.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazeiMiseiD.Value = Nothing
        '
        'txtNogyoKazeiMiseiC
        '
        Me.txtNogyoKazeiMiseiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazeiMiseiC.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazeiMiseiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiMiseiC.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiC.Location = New System.Drawing.Point(462, 263)
        Me.txtNogyoKazeiMiseiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazeiMiseiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazeiMiseiC.Name = "txtNogyoKazeiMiseiC"
        Me.txtNogyoKazeiMiseiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazeiMiseiC.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazeiMiseiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiC.TabIndex = 23
        Me.txtNogyoKazeiMiseiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiMiseiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazeiMiseiC.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.OneLimit4
        Me.JalnorexLine21.Location = New System.Drawing.Point(317, 255)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine21.TabIndex = 1220
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.OneLimit4
        Me.JalnorexLine20.Location = New System.Drawing.Point(174, 255)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine20.TabIndex = 1219
        Me.JalnorexLine20.TabStop = False
        '
        'txtNogyoKazei2JigyoE
        '
        Me.txtNogyoKazei2JigyoE.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoE.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2JigyoE.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoE.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoE.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2JigyoE.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoE.Location = New System.Drawing.Point(748, 181)
        Me.txtNogyoKazei2JigyoE.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2JigyoE.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2JigyoE.Name = "txtNogyoKazei2JigyoE"
        Me.txtNogyoKazei2JigyoE.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei2JigyoE.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2JigyoE.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoE.TabIndex = 15
        Me.txtNogyoKazei2JigyoE.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2JigyoE.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2JigyoE.Value = Nothing
        '
        'txtNogyoKazei2JigyoD
        '
        Me.txtNogyoKazei2JigyoD.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoD.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2JigyoD.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoD.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2JigyoD.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoD.Location = New System.Drawing.Point(606, 181)
        Me.txtNogyoKazei2JigyoD.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2JigyoD.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2JigyoD.Name = "txtNogyoKazei2JigyoD"
        Me.txtNogyoKazei2JigyoD.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei2JigyoD.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei2JigyoD.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoD.TabIndex = 14
        Me.txtNogyoKazei2JigyoD.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2JigyoD.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2JigyoD.Value = Nothing
        '
        'txtNogyoKazei2JigyoC
        '
        Me.txtNogyoKazei2JigyoC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2JigyoC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoC.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2JigyoC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2JigyoC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei2JigyoC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2JigyoC.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei2JigyoC.Location = New System.Drawing.Point(462, 181)
        Me.txtNogyoKazei2JigyoC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2JigyoC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2JigyoC.Name = "txtNogyoKazei2JigyoC"
        Me.txtNogyoKazei2JigyoC.ReadOnly = True
        Me.txtNogyoKazei2JigyoC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei2JigyoC.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei2JigyoC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoC.TabIndex = 13
        Me.txtNogyoKazei2JigyoC.TabStop = False
        Me.txtNogyoKazei2JigyoC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2JigyoC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2JigyoC.Value = Nothing
        '
        'txtNogyoKazei2JigyoB
        '
        Me.txtNogyoKazei2JigyoB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoB.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2JigyoB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2JigyoB.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoB.Location = New System.Drawing.Point(319, 181)
        Me.txtNogyoKazei2JigyoB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2JigyoB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2JigyoB.Name = "txtNogyoKazei2JigyoB"
        Me.txtNogyoKazei2JigyoB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei2JigyoB.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2JigyoB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoB.TabIndex = 12
        Me.txtNogyoKazei2JigyoB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2JigyoB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2JigyoB.Value = Nothing
        '
        'txtNogyoKazei2JigyoA
        '
        Me.txtNogyoKazei2JigyoA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoA.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2JigyoA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2JigyoA.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoA.Location = New System.Drawing.Point(176, 181)
        Me.txtNogyoKazei2JigyoA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2JigyoA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2JigyoA.Name = "txtNogyoKazei2JigyoA"
        Me.txtNogyoKazei2JigyoA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei2JigyoA.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2JigyoA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoA.TabIndex = 11
        Me.txtNogyoKazei2JigyoA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2JigyoA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2JigyoA.Value = Nothing
        '
        'txtNogyoKazei2KajiE
        '
        Me.txtNogyoKazei2KajiE.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2KajiE.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2KajiE.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiE.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2KajiE.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2KajiE.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiE.Location = New System.Drawing.Point(748, 140)
        Me.txtNogyoKazei2KajiE.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2KajiE.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2KajiE.Name = "txtNogyoKazei2KajiE"
        Me.txtNogyoKazei2KajiE.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei2KajiE.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2KajiE.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2KajiE.TabIndex = 9
        Me.txtNogyoKazei2KajiE.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2KajiE.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2KajiE.Value = Nothing
        '
        'txtNogyoKazei2KajiD
        '
        Me.txtNogyoKazei2KajiD.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2KajiD.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2KajiD.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiD.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2KajiD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2KajiD.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiD.Location = New System.Drawing.Point(606, 140)
        Me.txtNogyoKazei2KajiD.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2KajiD.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2KajiD.Name = "txtNogyoKazei2KajiD"
        Me.txtNogyoKazei2KajiD.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Move, GrapeCity.Win.Input.KeyActions.MoveBack})
        Me.txtNogyoKazei2KajiD.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei2KajiD.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2KajiD.TabIndex = 8
        Me.txtNogyoKazei2KajiD.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2KajiD.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2KajiD.Value = Nothing
        '
        'txtNogyoKazei2KajiC
        '
        Me.txtNogyoKazei2KajiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2KajiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2KajiC.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei2KajiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2KajiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei2KajiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.[System])
    End Sub
End Class
