Partial Public Class frmShz10PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lbl1001x4.JustifyFull = True
        lbl1001x4.JustifyPaddingLeft = 100
        lbl1001x4.JustifyPaddingRight = 100
        Me.lbl1001x4.Location = New System.Drawing.Point(703, 10)
        Me.lbl1001x4.Name = "lbl1001x4"
        Me.lbl1001x4.Size = New System.Drawing.Size(285, 18)
        Me.lbl1001x4.TabIndex = 1991
        Me.lbl1001x4.Text = "R1.10.1以後"
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lbl0930x4.Appearance = Appearance1
        Me.lbl0930x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        lbl0930x4.JustifyFull = True
        lbl0930x4.JustifyPaddingLeft = 30
        lbl0930x4.JustifyPaddingRight = 30
        Me.lbl0930x4.Location = New System.Drawing.Point(562, 10)
        Me.lbl0930x4.Name = "lbl0930x4"
        Me.lbl0930x4.Size = New System.Drawing.Size(141, 18)
        Me.lbl0930x4.TabIndex = 1990
        Me.lbl0930x4.Text = "R1.9.30以前"
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblFx4x1.Appearance = Appearance2
        Me.lblFx4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFx4x1.JustifyFull = True
        Me.lblFx4x1.Location = New System.Drawing.Point(854, 32)
        Me.lblFx4x1.Name = "lblFx4x1"
        Me.lblFx4x1.Size = New System.Drawing.Size(129, 20)
        Me.lblFx4x1.TabIndex = 1989
        Me.lblFx4x1.Text = "うち標準税率"
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFx4x2.Appearance = Appearance3
        Me.lblFx4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx4x2.Location = New System.Drawing.Point(883, 52)
        Me.lblFx4x2.Name = "lblFx4x2"
        Me.lblFx4x2.Size = New System.Drawing.Size(100, 20)
        Me.lblFx4x2.TabIndex = 1988
        Me.lblFx4x2.Text = "7.8％適用分"
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblEx4x2.Appearance = Appearance4
        Me.lblEx4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx4x2.Location = New System.Drawing.Point(740, 52)
        Me.lblEx4x2.Name = "lblEx4x2"
        Me.lblEx4x2.Size = New System.Drawing.Size(100, 20)
        Me.lblEx4x2.TabIndex = 1987
        Me.lblEx4x2.Text = "6.24％適用分"
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblEx4x1.Appearance = Appearance5
        Me.lblEx4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEx4x1.JustifyFull = True
        Me.lblEx4x1.Location = New System.Drawing.Point(711, 32)
        Me.lblEx4x1.Name = "lblEx4x1"
        Me.lblEx4x1.Size = New System.Drawing.Size(129, 20)
        Me.lblEx4x1.TabIndex = 1986
        Me.lblEx4x1.Text = "うち軽減税率"
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblDx4x1.Appearance = Appearance6
        Me.lblDx4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDx4x1.JustifyFull = True
        Me.lblDx4x1.Location = New System.Drawing.Point(567, 32)
        Me.lblDx4x1.Name = "lblDx4x1"
        Me.lblDx4x1.Size = New System.Drawing.Size(130, 20)
        Me.lblDx4x1.TabIndex = 1984
        Me.lblDx4x1.Text = "うち旧税率"
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblDx4x2.Appearance = Appearance7
        Me.lblDx4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx4x2.Location = New System.Drawing.Point(587, 52)
        Me.lblDx4x2.Name = "lblDx4x2"
        Me.lblDx4x2.Size = New System.Drawing.Size(110, 20)
        Me.lblDx4x2.TabIndex = 1985
        Me.lblDx4x2.Text = "6.3％適用分"
        Me.JalnorexLine268.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine268.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine268.LineWidth = 2
        Me.JalnorexLine268.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine268.Name = "JalnorexLine268"
        Me.JalnorexLine268.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine268.TabIndex = 1878
        Me.JalnorexLine268.TabStop = False
        Me.JalnorexLine320.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine320.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine320.LineWidth = 2
        Me.JalnorexLine320.Location = New System.Drawing.Point(0, 196)
        Me.JalnorexLine320.Name = "JalnorexLine320"
        Me.JalnorexLine320.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine320.TabIndex = 38
        Me.JalnorexLine320.TabStop = False
        Me.txtKazeiShiireKingaku9F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9F.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAllAndClearText
        Me.txtKazeiShiireKingaku9F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9F.Location = New System.Drawing.Point(848, 164)
        Me.txtKazeiShiireKingaku9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9F.Name = "txtKazeiShiireKingaku9F"
        Me.txtKazeiShiireKingaku9F.ReadOnly = True
        Me.txtKazeiShiireKingaku9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiShiireKingaku9F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku9F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9F.TabIndex = 36
        Me.txtKazeiShiireKingaku9F.TabStop = False
        Me.txtKazeiShiireKingaku9F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku9F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku9No.Appearance = Appearance8
        Me.lblKazeiShiireKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9No.Location = New System.Drawing.Point(397, 160)
        Me.lblKazeiShiireKingaku9No.Name = "lblKazeiShiireKingaku9No"
        Me.lblKazeiShiireKingaku9No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku9No.TabIndex = 11
        Me.lblKazeiShiireKingaku9No.Text = "⑨"
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku7No.Appearance = Appearance9
        Me.lblKazeiShiireKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7No.Location = New System.Drawing.Point(397, 78)
        Me.lblKazeiShiireKingaku7No.Name = "lblKazeiShiireKingaku7No"
        Me.lblKazeiShiireKingaku7No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku7No.TabIndex = 25
        Me.lblKazeiShiireKingaku7No.Text = "⑦"
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHeaderGyomu4.Appearance = Appearance10
        Me.lblHeaderGyomu4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderGyomu4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderGyomu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderGyomu4.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderGyomu4.Name = "lblHeaderGyomu4"
        Me.lblHeaderGyomu4.Size = New System.Drawing.Size(341, 75)
        Me.lblHeaderGyomu4.TabIndex = 1939
        Me.lblHeaderGyomu4.Text = "(4)業務用資産の取得に係る課税仕入高"
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku8No.Appearance = Appearance11
        Me.lblKazeiShiireKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8No.Location = New System.Drawing.Point(397, 119)
        Me.lblKazeiShiireKingaku8No.Name = "lblKazeiShiireKingaku8No"
        Me.lblKazeiShiireKingaku8No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku8No.TabIndex = 33
        Me.lblKazeiShiireKingaku8No.Text = "⑧"
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine44.TabIndex = 1938
        Me.JalnorexLine44.TabStop = False
        Me.txtKazeiShiireKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAllAndClearText
        Me.txtKazeiShiireKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7.Location = New System.Drawing.Point(418, 82)
        Me.txtKazeiShiireKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7.Name = "txtKazeiShiireKingaku7"
        Me.txtKazeiShiireKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiShiireKingaku7.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7.TabIndex = 25
        Me.txtKazeiShiireKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAllAndClearText
        Me.txtKazeiShiireKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8.Location = New System.Drawing.Point(418, 123)
        Me.txtKazeiShiireKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8.Name = "txtKazeiShiireKingaku8"
        Me.txtKazeiShiireKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiShiireKingaku8.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8.TabIndex = 29
        Me.txtKazeiShiireKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAllAndClearText
        Me.txtKazeiShiireKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9.Location = New System.Drawing.Point(418, 164)
        Me.txtKazeiShiireKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9.Name = "txtKazeiShiireKingaku9"
        Me.txtKazeiShiireKingaku9.ReadOnly = True
        Me.txtKazeiShiireKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.UnaryPlus, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiShiireKingaku9.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9.TabIndex = 33
        Me.txtKazeiShiireKingaku9.TabStop = False
        Me.txtKazeiShiireKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku7.Appearance = Appearance12
        Me.lblKazeiShiireKingaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiShiireKingaku7.Name = "lblKazeiShiireKingaku7"
        Me.lblKazeiShiireKingaku7.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiShiireKingaku7.TabIndex = 1780
        Me.lblKazeiShiireKingaku7.Text = "業務用固定資産等の取得費"
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku8.Appearance = Appearance13
        Me.lblKazeiShiireKingaku8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8.Location = New System.Drawing.Point(17, 115)
        Me.lblKazeiShiireKingaku8.Name = "lblKazeiShiireKingaku8"
        Me.lblKazeiShiireKingaku8.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiShiireKingaku8.TabIndex = 1780
        Me.lblKazeiShiireKingaku8.Text = "⑦のうち、課税仕入れにならないもの"
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku9.Appearance = Appearance14
        Me.lblKazeiShiireKingaku9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9.Location = New System.Drawing.Point(17, 156)
        Me.lblKazeiShiireKingaku9.Name = "lblKazeiShiireKingaku9"
        Me.lblKazeiShiireKingaku9.Size = New System.Drawing.Size(313, 41)
        Me.lblKazeiShiireKingaku9.TabIndex = 1780
        Me.lblKazeiShiireKingaku9.Text = "差引課税仕入高（⑦－⑧）"
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine35.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine35.TabIndex = 1916
        Me.JalnorexLine35.TabStop = False
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku4.Appearance = Appearance15
        Me.lblHeaderKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderKingaku4.JustifyFull = True
        lblHeaderKingaku4.JustifyPaddingLeft = 40
        lblHeaderKingaku4.JustifyPaddingRight = 40
        Me.lblHeaderKingaku4.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku4.Name = "lblHeaderKingaku4"
        Me.lblHeaderKingaku4.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku4.TabIndex = 1913
        Me.lblHeaderKingaku4.Text = "金額"
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput1.Controls.Add(Me.lblYen4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput1.Controls.Add(Me.lbl1001x1)
        Me.pnlInput1.Controls.Add(Me.lbl0930x1)
        Me.pnlInput1.Controls.Add(Me.lblFx1x1)
        Me.pnlInput1.Controls.Add(Me.lblFx1x2)
        Me.pnlInput1.Controls.Add(Me.lblEx1x2)
        Me.pnlInput1.Controls.Add(Me.lblEx1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine89)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine98)
        Me.pnlInput1.Controls.Add(Me.lblDx1x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2No)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1)
        Me.pnlInput1.Controls.Add(Me.lblYen1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2)
        Me.pnlInput1.Controls.Add(Me.lblYen2)
        Me.pnlInput1.Controls.Add(Me.lblYen3)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1D)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2D)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1E)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2E)
        Me.pnlInput1.Controls.Add(Me.lblHeaderJigyo1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingaku1)
        Me.pnlInput1.Controls.Add(Me.lblDx1x2)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2F)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1F)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(989, 157)
        Me.pnlInput1.TabIndex = 64
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine14.TabIndex = 1784
        Me.JalnorexLine14.TabStop = False
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(989, 1)
        Me.JalnorexLine6.TabIndex = 1875
        Me.JalnorexLine6.TabStop = False
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine32.TabIndex = 1786
        Me.JalnorexLine32.TabStop = False
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine28.Location = New System.Drawing.Point(845, 32)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine28.TabIndex = 1954
        Me.JalnorexLine28.TabStop = False
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine39.Location = New System.Drawing.Point(702, 10)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine39.TabIndex = 1922
        Me.JalnorexLine39.TabStop = False
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine29.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine29.TabIndex = 1955
        Me.JalnorexLine29.TabStop = False
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(987, 1)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 164)
        Me.JalnorexLine56.TabIndex = 1990
        Me.JalnorexLine56.TabStop = False
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(1039, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(2, 170)
        Me.JalnorexLine19.TabIndex = 1989
        Me.JalnorexLine19.TabStop = False
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(972, 76)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(13, 11)
        Me.lblYen4.TabIndex = 1988
        Me.lblYen4.Text = "円"
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine62.Location = New System.Drawing.Point(415, 73)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine62.TabIndex = 1987
        Me.JalnorexLine62.TabStop = False
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(2, 155)
        Me.JalnorexLine37.TabIndex = 63
        Me.JalnorexLine37.TabStop = False
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lbl1001x1.Appearance = Appearance16
        Me.lbl1001x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl1001x1.JustifyFull = True
        lbl1001x1.JustifyPaddingLeft = 100
        lbl1001x1.JustifyPaddingRight = 100
        Me.lbl1001x1.Location = New System.Drawing.Point(703, 10)
        Me.lbl1001x1.Name = "lbl1001x1"
        Me.lbl1001x1.Size = New System.Drawing.Size(285, 18)
        Me.lbl1001x1.TabIndex = 1985
        Me.lbl1001x1.Text = "R1.10.1以後"
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lbl0930x1.Appearance = Appearance17
        Me.lbl0930x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl0930x1.JustifyFull = True
        lbl0930x1.JustifyPaddingLeft = 30
        lbl0930x1.JustifyPaddingRight = 30
        Me.lbl0930x1.Location = New System.Drawing.Point(562, 10)
        Me.lbl0930x1.Name = "lbl0930x1"
        Me.lbl0930x1.Size = New System.Drawing.Size(141, 18)
        Me.lbl0930x1.TabIndex = 1984
        Me.lbl0930x1.Text = "R1.9.30以前"
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblFx1x1.Appearance = Appearance18
    End Sub

End Class
