Partial Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lnKikkoKakkoRB
        '
        Me.lnKikkoKakkoRB.Location = New System.Drawing.Point(319, 76)
        Me.lnKikkoKakkoRB.Name = "lnKikkoKakkoRB"
        Me.lnKikkoKakkoRB.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoRB.TabIndex = 1797
        Me.lnKikkoKakkoRB.TabStop = False
        '
        'lnKikkoKakkoLB
        '
        Me.lnKikkoKakkoLB.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoLB.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Down
        Me.lnKikkoKakkoLB.Location = New System.Drawing.Point(75, 76)
        Me.lnKikkoKakkoLB.Name = "lnKikkoKakkoLB"
        Me.lnKikkoKakkoLB.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoLB.TabIndex = 1795
        Me.lnKikkoKakkoLB.TabStop = False
        '
        'lblFhyo5_1Kingaku20x3
        '
        Appearance16.TextHAlignAsString = "Center"
        Me.lblFhyo5_1Kingaku20x3.Appearance = Appearance16
        Me.lblFhyo5_1Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblFhyo5_1Kingaku20x3.JustifyFull = True
        Me.lblFhyo5_1Kingaku20x3.Location = New System.Drawing.Point(76, 65)
        Me.lblFhyo5_1Kingaku20x3.Name = "lblFhyo5_1Kingaku20x3"
        Me.lblFhyo5_1Kingaku20x3.Size = New System.Drawing.Size(245, 14)
        Me.lblFhyo5_1Kingaku20x3.TabIndex = 13
        Me.lblFhyo5_1Kingaku20x3.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku20x1
        '
        Me.lblFhyo5_1Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblFhyo5_1Kingaku20x1.Location = New System.Drawing.Point(5, 58)
        Me.lblFhyo5_1Kingaku20x1.Name = "lblFhyo5_1Kingaku20x1"
        Me.lblFhyo5_1Kingaku20x1.Size = New System.Drawing.Size(69, 10)
        Me.lblFhyo5_1Kingaku20x1.TabIndex = 11
        Me.lblFhyo5_1Kingaku20x1.Text = "④×みなし仕入率"
        '
        'lnKikkoKakkoRT
        '
        Me.lnKikkoKakkoRT.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoRT.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Down
        Me.lnKikkoKakkoRT.Location = New System.Drawing.Point(319, 48)
        Me.lnKikkoKakkoRT.Name = "lnKikkoKakkoRT"
        Me.lnKikkoKakkoRT.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoRT.TabIndex = 1798
        Me.lnKikkoKakkoRT.TabStop = False
        '
        'lnKikkoKakkoLT
        '
        Me.lnKikkoKakkoLT.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoLT.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Up
        Me.lnKikkoKakkoLT.Location = New System.Drawing.Point(75, 48)
        Me.lnKikkoKakkoLT.Name = "lnKikkoKakkoLT"
        Me.lnKikkoKakkoLT.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoLT.TabIndex = 1794
        Me.lnKikkoKakkoLT.TabStop = False
        '
        'lnKikkoKakkoL
        '
        Me.lnKikkoKakkoL.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoL.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lnKikkoKakkoL.Location = New System.Drawing.Point(75, 50)
        Me.lnKikkoKakkoL.Name = "lnKikkoKakkoL"
        Me.lnKikkoKakkoL.Size = New System.Drawing.Size(1, 26)
        Me.lnKikkoKakkoL.TabIndex = 1793
        Me.lnKikkoKakkoL.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine41.TabIndex = 65
        Me.JalnorexLine41.TabStop = False
        '
        'lblFhyo5_1Kingaku20No
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku20No.Appearance = Appearance25
        Me.lblFhyo5_1Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku20No.Location = New System.Drawing.Point(338, 44)
        Me.lblFhyo5_1Kingaku20No.Name = "lblFhyo5_1Kingaku20No"
        Me.lblFhyo5_1Kingaku20No.Size = New System.Drawing.Size(18, 39)
        Me.lblFhyo5_1Kingaku20No.TabIndex = 14
        Me.lblFhyo5_1Kingaku20No.Text = "⑳"
        '
        'lblFhyo5_1Kingaku20x2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku20x2.Appearance = Appearance29
        Me.lblFhyo5_1Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku20x2.Location = New System.Drawing.Point(76, 51)
        Me.lblFhyo5_1Kingaku20x2.Name = "lblFhyo5_1Kingaku20x2"
        Me.lblFhyo5_1Kingaku20x2.Size = New System.Drawing.Size(245, 14)
        Me.lblFhyo5_1Kingaku20x2.TabIndex = 12
        Me.lblFhyo5_1Kingaku20x2.Text = "⑭×90％＋⑮×80％＋⑯×70％＋⑰×60％＋⑱×50％＋⑲×40％"
        '
        'lblInput3Sub3x1KbnXUnit1
        '
        Me.lblInput3Sub3x1KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnXUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x1KbnXUnit1.Name = "lblInput3Sub3x1KbnXUnit1"
        Me.lblInput3Sub3x1KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnXUnit1.TabIndex = 1792
        Me.lblInput3Sub3x1KbnXUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnDUnit1
        '
        Me.lblInput3Sub3x1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnDUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x1KbnDUnit1.Name = "lblInput3Sub3x1KbnDUnit1"
        Me.lblInput3Sub3x1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnDUnit1.TabIndex = 1791
        Me.lblInput3Sub3x1KbnDUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnEUnit1
        '
        Me.lblInput3Sub3x1KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnEUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x1KbnEUnit1.Name = "lblInput3Sub3x1KbnEUnit1"
        Me.lblInput3Sub3x1KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnEUnit1.TabIndex = 1790
        Me.lblInput3Sub3x1KbnEUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnFUnit1
        '
        Me.lblInput3Sub3x1KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnFUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x1KbnFUnit1.Name = "lblInput3Sub3x1KbnFUnit1"
        Me.lblInput3Sub3x1KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnFUnit1.TabIndex = 1789
        Me.lblInput3Sub3x1KbnFUnit1.Text = "円"
        '
        'txtFhyo5_1Kingaku20E
        '
        Me.txtFhyo5_1Kingaku20E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku20E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku20E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku20E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku20E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku20E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku20E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku20E.Location = New System.Drawing.Point(645, 57)
        Me.txtFhyo5_1Kingaku20E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku20E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku20E.Name = "txtFhyo5_1Kingaku20E"
        Me.txtFhyo5_1Kingaku20E.ReadOnly = True
        Me.txtFhyo5_1Kingaku20E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku20E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku20E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku20E.TabIndex = 93
        Me.txtFhyo5_1Kingaku20E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_1Kingaku20E.Value = Nothing
        '
        'txtFhyo5_1Kingaku20D
        '
        Me.txtFhyo5_1Kingaku20D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku20D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku20D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku20D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku20D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku20D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku20D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku20D.Location = New System.Drawing.Point(502, 57)
        Me.txtFhyo5_1Kingaku20D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku20D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku20D.Name = "txtFhyo5_1Kingaku20D"
        Me.txtFhyo5_1Kingaku20D.ReadOnly = True
        Me.txtFhyo5_1Kingaku20D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku20D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku20D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku20D.TabIndex = 92
        Me.txtFhyo5_1Kingaku20D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_1Kingaku20D.Value = Nothing
        '
        'txtFhyo5_1Kingaku20F
        '
        Me.txtFhyo5_1Kingaku20F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku20F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku20F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku20F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku20F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku20F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku20F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku20F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku20F.Location = New System.Drawing.Point(788, 57)
        Me.txtFhyo5_1Kingaku20F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku20F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku20F.Name = "txtFhyo5_1Kingaku20F"
        Me.txtFhyo5_1Kingaku20F.ReadOnly = True
        Me.txtFhyo5_1Kingaku20F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.IncrementRollOver, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku20F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku20F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku20F.TabIndex = 94
        Me.txtFhyo5_1Kingaku20F.TabStop = False
        Me.txtFhyo5_1Kingaku20F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_1Kingaku20F.Value = Nothing
        '
        'lblInput3Sub3x1KbnF2
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnF2.Appearance = Appearance30
        Me.lblInput3Sub3x1KbnF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnF2.Location = New System.Drawing.Point(788, 22)
        Me.lblInput3Sub3x1KbnF2.Name = "lblInput3Sub3x1KbnF2"
        Me.lblInput3Sub3x1KbnF2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnF2.TabIndex = 9
        Me.lblInput3Sub3x1KbnF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        '
        'lblInput3Sub3x1KbnF1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnF1.Appearance = Appearance3
        Me.lblInput3Sub3x1KbnF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnF1.Location = New System.Drawing.Point(788, 2)
        Me.lblInput3Sub3x1KbnF1.Name = "lblInput3Sub3x1KbnF1"
        Me.lblInput3Sub3x1KbnF1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnF1.TabIndex = 8
        Me.lblInput3Sub3x1KbnF1.Text = "合計 Ｆ"
        '
        'lblInput3Sub3x1KbnE2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnE2.Appearance = Appearance13
        Me.lblInput3Sub3x1KbnE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnE2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x1KbnE2.Name = "lblInput3Sub3x1KbnE2"
        Me.lblInput3Sub3x1KbnE2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnE2.TabIndex = 7
        Me.lblInput3Sub3x1KbnE2.Text = "Ｅ"
        '
        'lblInput3Sub3x1KbnE1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnE1.Appearance = Appearance18
        Me.lblInput3Sub3x1KbnE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnE1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x1KbnE1.Name = "lblInput3Sub3x1KbnE1"
        Me.lblInput3Sub3x1KbnE1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnE1.TabIndex = 6
        Me.lblInput3Sub3x1KbnE1.Text = "税率7.8％適用分"
        '
        'lblInput3Sub3x1KbnD2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnD2.Appearance = Appearance1
        Me.lblInput3Sub3x1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnD2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x1KbnD2.Name = "lblInput3Sub3x1KbnD2"
        Me.lblInput3Sub3x1KbnD2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnD2.TabIndex = 4
        Me.lblInput3Sub3x1KbnD2.Text = "Ｄ"
        '
        'lblInput3Sub3x1KbnD1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnD1.Appearance = Appearance15
        Me.lblInput3Sub3x1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnD1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x1KbnD1.Name = "lblInput3Sub3x1KbnD1"
        Me.lblInput3Sub3x1KbnD1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnD1.TabIndex = 3
        Me.lblInput3Sub3x1KbnD1.Text = "税率6.24％適用分"
        '
        'lblInput3Sub3x1KbnX2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnX2.Appearance = Appearance2
        Me.lblInput3Sub3x1KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnX2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x1KbnX2.Name = "lblInput3Sub3x1KbnX2"
        Me.lblInput3Sub3x1KbnX2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnX2.TabIndex = 2
        Me.lblInput3Sub3x1KbnX2.Text = "Ｘ"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine58.TabIndex = 55
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine59.TabIndex = 5
        Me.JalnorexLine59.TabStop = False
        '
        'lblInput3Sub3x1KbnX1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnX1.Appearance = Appearance14
        Me.lblInput3Sub3x1KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnX1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x1KbnX1.Name = "lblInput3Sub3x1KbnX1"
        Me.lblInput3Sub3x1KbnX1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnX1.TabIndex = 1
        Me.lblInput3Sub3x1KbnX1.Text = "旧税率分小計"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine60.TabIndex = 53
        Me.JalnorexLine60.TabStop = False
        '
        'lblInput3Sub1x1Keisanshiki
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1x1Keisanshiki.Appearance = Appearance4
        Me.lblInput3Sub1x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub1x1Keisanshiki.Name = "lblInput3Sub1x1Keisanshiki"
        Me.lblInput3Sub1x1Keisanshiki.Size = New System.Drawing.Size(354, 40)
        Me.lblInput3Sub1x1Keisanshiki.TabIndex = 0
        Me.lblInput3Sub1x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine61.TabIndex = 51
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Level
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine62.TabIndex = 10
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine63.TabIndex = 3
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Level
        Me.JalnorexLine64.LineWidth = 2
        Me.JalnorexLine64.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine64.TabIndex = 19
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Level
        Me.JalnorexLine65.LineWidth = 2
        Me.JalnorexLine65.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine65.TabIndex = 1
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine66.LineWidth = 2
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine66.TabIndex = 0
        Me.JalnorexLine66.TabStop = False
        '
        'pnlInput3Sub2
        '
        Me.pnlInput3Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku19X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku18X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku17X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku16X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku15X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku14X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku19F)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku19E)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku19D)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku19No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku19x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku19x1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine115)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku18E)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku18D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku17E)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku17D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku16E)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku16D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku15E)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku15D)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnXUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnDUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnEUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnFUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku14E)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku14D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku13X)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku18x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku18x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku18No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku17x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku17x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku17No)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku18F)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku17F)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku16x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku16x2)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku16F)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku15F)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku14F)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku13F)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku16No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku15No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku15x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku15x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku14No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku14x1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku13)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku13No)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnF2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnF1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnE2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnE1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnD2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnD1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnX2)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnX1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2Komoku)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_1Kingaku14x2)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku13D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_1Kingaku13E)
        Me.pnlInput3Sub2.Location = New System.Drawing.Point(0, 954)
        Me.pnlInput3Sub2.Name = "pnlInput3Sub2"

    End Sub

End Class
