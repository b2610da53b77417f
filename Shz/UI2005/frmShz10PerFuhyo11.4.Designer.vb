Partial Class frmShz10PerFuhyo11
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtFhyo1_1Kingaku2F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2F.TabIndex = 14
        Me.txtFhyo1_1Kingaku2F.TabStop = False
        Me.txtFhyo1_1Kingaku2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku2F.Value = Nothing
        Me.txtFhyo1_1Kingaku2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku2E.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2E.Location = New System.Drawing.Point(504, 129)
        Me.txtFhyo1_1Kingaku2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku2E.Name = "txtFhyo1_1Kingaku2E"
        Me.txtFhyo1_1Kingaku2E.ReadOnly = True
        Me.txtFhyo1_1Kingaku2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku2E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku2E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2E.TabIndex = 13
        Me.txtFhyo1_1Kingaku2E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku2E.Value = Nothing
        Me.txtFhyo1_1Kingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_1Kingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku2D.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku2D.Location = New System.Drawing.Point(343, 129)
        Me.txtFhyo1_1Kingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku2D.Name = "txtFhyo1_1Kingaku2D"
        Me.txtFhyo1_1Kingaku2D.ReadOnly = True
        Me.txtFhyo1_1Kingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku2D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku2D.TabIndex = 12
        Me.txtFhyo1_1Kingaku2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku2D.Value = Nothing
        '
        'lblFhyo1_1Kingaku2No
        '
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku2No.Appearance = Appearance181
        Me.lblFhyo1_1Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku2No.Location = New System.Drawing.Point(159, 124)
        Me.lblFhyo1_1Kingaku2No.Name = "lblFhyo1_1Kingaku2No"
        Me.lblFhyo1_1Kingaku2No.Size = New System.Drawing.Size(18, 35)
        Me.lblFhyo1_1Kingaku2No.TabIndex = 903
        Me.lblFhyo1_1Kingaku2No.Text = "②"
        '
        'lblFhyo1_1Kingaku2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku2.Appearance = Appearance11
        Me.lblFhyo1_1Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku2.JustifyFull = True
        Me.lblFhyo1_1Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku2.Location = New System.Drawing.Point(3, 124)
        Me.lblFhyo1_1Kingaku2.Name = "lblFhyo1_1Kingaku2"
        Me.lblFhyo1_1Kingaku2.Size = New System.Drawing.Size(154, 35)
        Me.lblFhyo1_1Kingaku2.TabIndex = 902
        Me.lblFhyo1_1Kingaku2.Text = "消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZON_LINE_2
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 121)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 901
        Me.JalnorexLine53.TabStop = False
        '
        'txtFhyo1_1Kingaku1_2F
        '
        Me.txtFhyo1_1Kingaku1_2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku1_2F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku1_2F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku1_2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_2F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku1_2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku1_2F.Location = New System.Drawing.Point(665, 90)
        Me.txtFhyo1_1Kingaku1_2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku1_2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku1_2F.Name = "txtFhyo1_1Kingaku1_2F"
        Me.txtFhyo1_1Kingaku1_2F.ReadOnly = True
        Me.txtFhyo1_1Kingaku1_2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku1_2F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku1_2F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku1_2F.TabIndex = 10
        Me.txtFhyo1_1Kingaku1_2F.TabStop = False
        Me.txtFhyo1_1Kingaku1_2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku1_2F.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZON_LINE_2
        Me.JalnorexLine52.Location = New System.Drawing.Point(24, 81)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine52.TabIndex = 894
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo1_1Kingaku5_2x2
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku5_2x2.Appearance = Appearance100
        Me.lblFhyo1_1Kingaku5_2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5_2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5_2x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku5_2x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku5_2x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku5_2x2.Location = New System.Drawing.Point(71, 340)
        Me.lblFhyo1_1Kingaku5_2x2.Name = "lblFhyo1_1Kingaku5_2x2"
        Me.lblFhyo1_1Kingaku5_2x2.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_1Kingaku5_2x2.TabIndex = 889
        Me.lblFhyo1_1Kingaku5_2x2.Text = "れの返還等対"
        '
        'lblFhyo1_1Kingaku5_2x3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku5_2x3.Appearance = Appearance4
        Me.lblFhyo1_1Kingaku5_2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5_2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5_2x3.JustifyFull = True
        Me.lblFhyo1_1Kingaku5_2x3.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku5_2x3.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku5_2x3.Location = New System.Drawing.Point(72, 352)
        Me.lblFhyo1_1Kingaku5_2x3.Name = "lblFhyo1_1Kingaku5_2x3"
        Me.lblFhyo1_1Kingaku5_2x3.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_1Kingaku5_2x3.TabIndex = 888
        Me.lblFhyo1_1Kingaku5_2x3.Text = "価に係る税額"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL_LINE_2
        Me.JalnorexLine49.Location = New System.Drawing.Point(70, 286)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine49.TabIndex = 886
        Me.JalnorexLine49.TabStop = False
        '
        'txtFhyo1_1Kingaku7F
        '
        Me.txtFhyo1_1Kingaku7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku7F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku7F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7F.Location = New System.Drawing.Point(664, 415)
        Me.txtFhyo1_1Kingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku7F.Name = "txtFhyo1_1Kingaku7F"
        Me.txtFhyo1_1Kingaku7F.ReadOnly = True
        Me.txtFhyo1_1Kingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku7F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7F.TabIndex = 41
        Me.txtFhyo1_1Kingaku7F.TabStop = False
        Me.txtFhyo1_1Kingaku7F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku7F.Value = Nothing
        '
        'txtFhyo1_1Kingaku7E
        '
        Me.txtFhyo1_1Kingaku7E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku7E.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku7E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku7E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7E.Location = New System.Drawing.Point(503, 415)
        Me.txtFhyo1_1Kingaku7E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku7E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku7E.Name = "txtFhyo1_1Kingaku7E"
        Me.txtFhyo1_1Kingaku7E.ReadOnly = True
        Me.txtFhyo1_1Kingaku7E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku7E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku7E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7E.TabIndex = 40
        Me.txtFhyo1_1Kingaku7E.TabStop = False
        Me.txtFhyo1_1Kingaku7E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku7E.Value = Nothing
        '
        'txtFhyo1_1Kingaku7D
        '
        Me.txtFhyo1_1Kingaku7D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku7D.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku7D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7D.Location = New System.Drawing.Point(342, 415)
        Me.txtFhyo1_1Kingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku7D.Name = "txtFhyo1_1Kingaku7D"
        Me.txtFhyo1_1Kingaku7D.ReadOnly = True
        Me.txtFhyo1_1Kingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku7D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7D.TabIndex = 39
        Me.txtFhyo1_1Kingaku7D.TabStop = False
        Me.txtFhyo1_1Kingaku7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku7D.Value = Nothing
        '
        'txtFhyo1_1Kingaku7X
        '
        Me.txtFhyo1_1Kingaku7X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku7X.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku7X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku7X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku7X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku7X.Location = New System.Drawing.Point(181, 415)
        Me.txtFhyo1_1Kingaku7X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku7X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku7X.Name = "txtFhyo1_1Kingaku7X"
        Me.txtFhyo1_1Kingaku7X.ReadOnly = True
        Me.txtFhyo1_1Kingaku7X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku7X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku7X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku7X.TabIndex = 38
        Me.txtFhyo1_1Kingaku7X.TabStop = False
        Me.txtFhyo1_1Kingaku7X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku7X.Value = Nothing
        '
        'txtFhyo1_1Kingaku6F
        '
        Me.txtFhyo1_1Kingaku6F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku6F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku6F.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku6F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku6F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku6F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku6F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku6F.Location = New System.Drawing.Point(664, 374)
        Me.txtFhyo1_1Kingaku6F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku6F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku6F.Name = "txtFhyo1_1Kingaku6F"
        Me.txtFhyo1_1Kingaku6F.ReadOnly = True
        Me.txtFhyo1_1Kingaku6F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku6F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku6F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6F.TabIndex = 37
        Me.txtFhyo1_1Kingaku6F.TabStop = False
        Me.txtFhyo1_1Kingaku6F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku6F.Value = Nothing
        '
        'txtFhyo1_1Kingaku6E
        '
        Me.txtFhyo1_1Kingaku6E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku6E.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku6E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku6E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku6E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku6E.Location = New System.Drawing.Point(503, 374)
        Me.txtFhyo1_1Kingaku6E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku6E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku6E.Name = "txtFhyo1_1Kingaku6E"
        Me.txtFhyo1_1Kingaku6E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku6E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku6E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6E.TabIndex = 36
        Me.txtFhyo1_1Kingaku6E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku6E.Value = Nothing
        '
        'txtFhyo1_1Kingaku6D
        '
        Me.txtFhyo1_1Kingaku6D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku6D.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
        Me.txtFhyo1_1Kingaku6D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku6D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku6D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku6D.Location = New System.Drawing.Point(342, 374)
        Me.txtFhyo1_1Kingaku6D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku6D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku6D.Name = "txtFhyo1_1Kingaku6D"
        Me.txtFhyo1_1Kingaku6D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_1Kingaku6D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku6D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku6D.TabIndex = 35
        Me.txtFhyo1_1Kingaku6D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_1Kingaku6D.Value = Nothing
        '
        'lblFhyo1_1Kingaku7No
        '
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku7No.Appearance = Appearance125
        Me.lblFhyo1_1Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku7No.Location = New System.Drawing.Point(158, 408)
        Me.lblFhyo1_1Kingaku7No.Name = "lblFhyo1_1Kingaku7No"
        Me.lblFhyo1_1Kingaku7No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku7No.TabIndex = 885
        Me.lblFhyo1_1Kingaku7No.Text = "⑦"
        '
        'lblFhyo1_1Kingaku7x2
        '
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku7x2.Appearance = Appearance118
        Me.lblFhyo1_1Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku7x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku7x2.Location = New System.Drawing.Point(48, 428)
        Me.lblFhyo1_1Kingaku7x2.Name = "lblFhyo1_1Kingaku7x2"
        Me.lblFhyo1_1Kingaku7x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku7x2.TabIndex = 884
        Me.lblFhyo1_1Kingaku7x2.Text = "（④＋⑤＋⑥）"
        '
        'lblFhyo1_1Kingaku7x1
        '
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku7x1.Appearance = Appearance183
        Me.lblFhyo1_1Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku7x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku7x1.Location = New System.Drawing.Point(48, 408)
        Me.lblFhyo1_1Kingaku7x1.Name = "lblFhyo1_1Kingaku7x1"
        Me.lblFhyo1_1Kingaku7x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku7x1.TabIndex = 883
        Me.lblFhyo1_1Kingaku7x1.Text = "控除税額小計"
        '
        'lblFhyo1_1Kingaku6No
        '
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku6No.Appearance = Appearance116
        Me.lblFhyo1_1Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku6No.Location = New System.Drawing.Point(158, 367)
        Me.lblFhyo1_1Kingaku6No.Name = "lblFhyo1_1Kingaku6No"
        Me.lblFhyo1_1Kingaku6No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku6No.TabIndex = 882
        Me.lblFhyo1_1Kingaku6No.Text = "⑥"
        '
        'lblFhyo1_1Kingaku6x2
        '
        Appearance182.TextHAlignAsString = "Center"
        Appearance182.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku6x2.Appearance = Appearance182
        Me.lblFhyo1_1Kingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku6x2.JustifyFull = True
    End Sub

End Class
