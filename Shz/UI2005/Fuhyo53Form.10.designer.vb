Partial Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()

        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlSub3x3x1.Controls.Add(Me.lblFhyo5_3Kingaku20x3)
        Me.pnlSub3x3x1.Controls.Add(Me.lblFhyo5_3Kingaku20x1)
        Me.pnlSub3x3x1.Controls.Add(Me.lnFhyo5_3Kingaku20x4)
        Me.pnlSub3x3x1.Controls.Add(Me.lnFhyo5_3Kingaku20x1)
        Me.pnlSub3x3x1.Controls.Add(Me.lnFhyo5_3Kingaku20x2)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine41)
        Me.pnlSub3x3x1.Controls.Add(Me.lblFhyo5_3Kingaku20No)
        Me.pnlSub3x3x1.Controls.Add(Me.lblFhyo5_3Kingaku20x2)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuYen1)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuYen2)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuYen3)
        Me.pnlSub3x3x1.Controls.Add(Me.txtFhyo5_3Kingaku20B)
        Me.pnlSub3x3x1.Controls.Add(Me.txtFhyo5_3Kingaku20A)
        Me.pnlSub3x3x1.Controls.Add(Me.txtFhyo5_3Kingaku20C)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuC2)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuC1)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuB2)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuB1)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuA2)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1ZeiritsuA1)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine59)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine60)
        Me.pnlSub3x3x1.Controls.Add(Me.lblSub3x3x1Keisanshiki)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine61)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine62)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine63)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine64)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine65)
        Me.pnlSub3x3x1.Controls.Add(Me.JalnorexLine66)
        Me.pnlSub3x3x1.Location = New System.Drawing.Point(1, 1378)
        Me.pnlSub3x3x1.Name = "pnlSub3x3x1"
        Me.pnlSub3x3x1.Size = New System.Drawing.Size(823, 86)
        Me.pnlSub3x3x1.TabIndex = 6
        '
        'lnFhyo5_3Kingaku20x5
        '
        Me.lnFhyo5_3Kingaku20x5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnFhyo5_3Kingaku20x5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.lnFhyo5_3Kingaku20x5.Location = New System.Drawing.Point(322, 52)
        Me.lnFhyo5_3Kingaku20x5.Name = "lnFhyo5_3Kingaku20x5"
        Me.lnFhyo5_3Kingaku20x5.Size = New System.Drawing.Size(1, 26)
        Me.lnFhyo5_3Kingaku20x5.TabIndex = 1796
        Me.lnFhyo5_3Kingaku20x5.TabStop = False
        '
        'lnFhyo5_3Kingaku20x6
        '
        Me.lnFhyo5_3Kingaku20x6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnFhyo5_3Kingaku20x6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBottom
        Me.lnFhyo5_3Kingaku20x6.Location = New System.Drawing.Point(319, 76)
        Me.lnFhyo5_3Kingaku20x6.Name = "lnFhyo5_3Kingaku20x6"
        Me.lnFhyo5_3Kingaku20x6.Size = New System.Drawing.Size(4, 4)
        Me.lnFhyo5_3Kingaku20x6.TabIndex = 1797
        Me.lnFhyo5_3Kingaku20x6.TabStop = False
        '
        'lnFhyo5_3Kingaku20x3
        '
        Me.lnFhyo5_3Kingaku20x3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnFhyo5_3Kingaku20x3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.lnFhyo5_3Kingaku20x3.Location = New System.Drawing.Point(75, 76)
        Me.lnFhyo5_3Kingaku20x3.Name = "lnFhyo5_3Kingaku20x3"
        Me.lnFhyo5_3Kingaku20x3.Size = New System.Drawing.Size(4, 4)
        Me.lnFhyo5_3Kingaku20x3.TabIndex = 1795
        Me.lnFhyo5_3Kingaku20x3.TabStop = False
        '
        'lblFhyo5_3Kingaku20x3
        '
        appearance29.TextHAlignAsString = "Center"
        Me.lblFhyo5_3Kingaku20x3.Appearance = appearance29
        Me.lblFhyo5_3Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblFhyo5_3Kingaku20x3.JustifyFull = True
        Me.lblFhyo5_3Kingaku20x3.Location = New System.Drawing.Point(76, 65)
        Me.lblFhyo5_3Kingaku20x3.Name = "lblFhyo5_3Kingaku20x3"
        Me.lblFhyo5_3Kingaku20x3.Size = New System.Drawing.Size(245, 14)
        Me.lblFhyo5_3Kingaku20x3.TabIndex = 13
        Me.lblFhyo5_3Kingaku20x3.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku20x1
        '
        Me.lblFhyo5_3Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblFhyo5_3Kingaku20x1.Location = New System.Drawing.Point(5, 58)
        Me.lblFhyo5_3Kingaku20x1.Name = "lblFhyo5_3Kingaku20x1"
        Me.lblFhyo5_3Kingaku20x1.Size = New System.Drawing.Size(69, 10)
        Me.lblFhyo5_3Kingaku20x1.TabIndex = 11
        Me.lblFhyo5_3Kingaku20x1.Text = "④×みなし仕入率"
        '
        'lnFhyo5_3Kingaku20x4
        '
        Me.lnFhyo5_3Kingaku20x4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnFhyo5_3Kingaku20x4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.lnFhyo5_3Kingaku20x4.Location = New System.Drawing.Point(319, 48)
        Me.lnFhyo5_3Kingaku20x4.Name = "lnFhyo5_3Kingaku20x4"
        Me.lnFhyo5_3Kingaku20x4.Size = New System.Drawing.Size(4, 4)
        Me.lnFhyo5_3Kingaku20x4.TabIndex = 1798
        Me.lnFhyo5_3Kingaku20x4.TabStop = False
        '
        'lnFhyo5_3Kingaku20x1
        '
        Me.lnFhyo5_3Kingaku20x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnFhyo5_3Kingaku20x1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBottom
        Me.lnFhyo5_3Kingaku20x1.Location = New System.Drawing.Point(75, 48)
        Me.lnFhyo5_3Kingaku20x1.Name = "lnFhyo5_3Kingaku20x1"
        Me.lnFhyo5_3Kingaku20x1.Size = New System.Drawing.Size(4, 4)
        Me.lnFhyo5_3Kingaku20x1.TabIndex = 1794
        Me.lnFhyo5_3Kingaku20x1.TabStop = False
        '
        'lnFhyo5_3Kingaku20x2
        '
        Me.lnFhyo5_3Kingaku20x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnFhyo5_3Kingaku20x2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.lnFhyo5_3Kingaku20x2.Location = New System.Drawing.Point(75, 50)
        Me.lnFhyo5_3Kingaku20x2.Name = "lnFhyo5_3Kingaku20x2"
        Me.lnFhyo5_3Kingaku20x2.Size = New System.Drawing.Size(1, 26)
        Me.lnFhyo5_3Kingaku20x2.TabIndex = 1793
        Me.lnFhyo5_3Kingaku20x2.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine41.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine41.TabIndex = 65
        Me.JalnorexLine41.TabStop = False
        '
        'lblFhyo5_3Kingaku20No
        '
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku20No.Appearance = appearance30
        Me.lblFhyo5_3Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku20No.Location = New System.Drawing.Point(338, 44)
        Me.lblFhyo5_3Kingaku20No.Name = "lblFhyo5_3Kingaku20No"
        Me.lblFhyo5_3Kingaku20No.Size = New System.Drawing.Size(18, 39)
        Me.lblFhyo5_3Kingaku20No.TabIndex = 14
        Me.lblFhyo5_3Kingaku20No.Text = "⑳"
        '
        'lblFhyo5_3Kingaku20x2
        '
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku20x2.Appearance = appearance31
        Me.lblFhyo5_3Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku20x2.Location = New System.Drawing.Point(76, 51)
        Me.lblFhyo5_3Kingaku20x2.Name = "lblFhyo5_3Kingaku20x2"
        Me.lblFhyo5_3Kingaku20x2.Size = New System.Drawing.Size(245, 14)
        Me.lblFhyo5_3Kingaku20x2.TabIndex = 12
        Me.lblFhyo5_3Kingaku20x2.Text = "⑭×90％＋⑮×80％＋⑯×70％＋⑰×60％＋⑱×50％＋⑲×40％"
        '
        'lblSub3x3x1ZeiritsuYen1
        '
        Me.lblSub3x3x1ZeiritsuYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuYen1.Location = New System.Drawing.Point(496, 45)
        Me.lblSub3x3x1ZeiritsuYen1.Name = "lblSub3x3x1ZeiritsuYen1"
        Me.lblSub3x3x1ZeiritsuYen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x1ZeiritsuYen1.TabIndex = 1792
        Me.lblSub3x3x1ZeiritsuYen1.Text = "円"
        '
        'lblSub3x3x1ZeiritsuYen2
        '
        Me.lblSub3x3x1ZeiritsuYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuYen2.Location = New System.Drawing.Point(651, 45)
        Me.lblSub3x3x1ZeiritsuYen2.Name = "lblSub3x3x1ZeiritsuYen2"
        Me.lblSub3x3x1ZeiritsuYen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x1ZeiritsuYen2.TabIndex = 1791
        Me.lblSub3x3x1ZeiritsuYen2.Text = "円"
        '
        'lblSub3x3x1ZeiritsuYen3
        '
        Me.lblSub3x3x1ZeiritsuYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuYen3.Location = New System.Drawing.Point(806, 45)
        Me.lblSub3x3x1ZeiritsuYen3.Name = "lblSub3x3x1ZeiritsuYen3"
        Me.lblSub3x3x1ZeiritsuYen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x1ZeiritsuYen3.TabIndex = 1790
        Me.lblSub3x3x1ZeiritsuYen3.Text = "円"
        '
        'txtFhyo5_3Kingaku20B
        '
        Me.txtFhyo5_3Kingaku20B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku20B.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrBlank
        Me.txtFhyo5_3Kingaku20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku20B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku20B.Location = New System.Drawing.Point(520, 57)
        Me.txtFhyo5_3Kingaku20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku20B.Name = "txtFhyo5_3Kingaku20B"
        Me.txtFhyo5_3Kingaku20B.ReadOnly = True
        Me.txtFhyo5_3Kingaku20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku20B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku20B.TabIndex = 93
        Me.txtFhyo5_3Kingaku20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_3Kingaku20B.Value = Nothing
        '
        'txtFhyo5_3Kingaku20A
        '
        Me.txtFhyo5_3Kingaku20A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrBlank
        Me.txtFhyo5_3Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku20A.Location = New System.Drawing.Point(365, 57)
        Me.txtFhyo5_3Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku20A.Name = "txtFhyo5_3Kingaku20A"
        Me.txtFhyo5_3Kingaku20A.ReadOnly = True
        Me.txtFhyo5_3Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku20A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku20A.TabIndex = 92
        Me.txtFhyo5_3Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_3Kingaku20A.Value = Nothing
        '
        'txtFhyo5_3Kingaku20C
        '
        Me.txtFhyo5_3Kingaku20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku20C.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrBlank
        Me.txtFhyo5_3Kingaku20C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku20C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku20C.Location = New System.Drawing.Point(675, 57)
        Me.txtFhyo5_3Kingaku20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku20C.Name = "txtFhyo5_3Kingaku20C"
        Me.txtFhyo5_3Kingaku20C.ReadOnly = True
        Me.txtFhyo5_3Kingaku20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku20C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku20C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku20C.TabIndex = 94
        Me.txtFhyo5_3Kingaku20C.TabStop = False
        Me.txtFhyo5_3Kingaku20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_3Kingaku20C.Value = Nothing
        '
        'lblSub3x3x1ZeiritsuC2
        '
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblSub3x3x1ZeiritsuC2.Appearance = appearance32
        Me.lblSub3x3x1ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuC2.Location = New System.Drawing.Point(669, 22)
        Me.lblSub3x3x1ZeiritsuC2.Name = "lblSub3x3x1ZeiritsuC2"
        Me.lblSub3x3x1ZeiritsuC2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x1ZeiritsuC2.TabIndex = 9
        Me.lblSub3x3x1ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub3x3x1ZeiritsuC1
        '
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x1ZeiritsuC1.Appearance = appearance33
        Me.lblSub3x3x1ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuC1.Location = New System.Drawing.Point(669, 2)
        Me.lblSub3x3x1ZeiritsuC1.Name = "lblSub3x3x1ZeiritsuC1"
        Me.lblSub3x3x1ZeiritsuC1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x1ZeiritsuC1.TabIndex = 8
        Me.lblSub3x3x1ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub3x3x1ZeiritsuB2
        '
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblSub3x3x1ZeiritsuB2.Appearance = appearance34
        Me.lblSub3x3x1ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuB2.Location = New System.Drawing.Point(514, 22)
        Me.lblSub3x3x1ZeiritsuB2.Name = "lblSub3x3x1ZeiritsuB2"
        Me.lblSub3x3x1ZeiritsuB2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x1ZeiritsuB2.TabIndex = 7
        Me.lblSub3x3x1ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub3x3x1ZeiritsuB1
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x1ZeiritsuB1.Appearance = appearance35
        Me.lblSub3x3x1ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuB1.Location = New System.Drawing.Point(514, 2)
        Me.lblSub3x3x1ZeiritsuB1.Name = "lblSub3x3x1ZeiritsuB1"
        Me.lblSub3x3x1ZeiritsuB1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x1ZeiritsuB1.TabIndex = 6
        Me.lblSub3x3x1ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub3x3x1ZeiritsuA2
        '
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblSub3x3x1ZeiritsuA2.Appearance = appearance36
        Me.lblSub3x3x1ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuA2.Location = New System.Drawing.Point(359, 22)
        Me.lblSub3x3x1ZeiritsuA2.Name = "lblSub3x3x1ZeiritsuA2"
        Me.lblSub3x3x1ZeiritsuA2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x1ZeiritsuA2.TabIndex = 4
        Me.lblSub3x3x1ZeiritsuA2.Text = "Ａ"
        '
        'lblSub3x3x1ZeiritsuA1
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x1ZeiritsuA1.Appearance = appearance37
        Me.lblSub3x3x1ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1ZeiritsuA1.Location = New System.Drawing.Point(359, 2)
        Me.lblSub3x3x1ZeiritsuA1.Name = "lblSub3x3x1ZeiritsuA1"
        Me.lblSub3x3x1ZeiritsuA1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x1ZeiritsuA1.TabIndex = 3
        Me.lblSub3x3x1ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine59.Location = New System.Drawing.Point(666, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine59.TabIndex = 5
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine60.Location = New System.Drawing.Point(511, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine60.TabIndex = 53
        Me.JalnorexLine60.TabStop = False
        '
        'lblSub3x3x1Keisanshiki
        '
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblSub3x3x1Keisanshiki.Appearance = appearance38
        Me.lblSub3x3x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblSub3x3x1Keisanshiki.Name = "lblSub3x3x1Keisanshiki"
        Me.lblSub3x3x1Keisanshiki.Size = New System.Drawing.Size(354, 40)
        Me.lblSub3x3x1Keisanshiki.TabIndex = 0
        Me.lblSub3x3x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine61.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine61.TabIndex = 51
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine62.TabIndex = 10
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine63.TabIndex = 3
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine64.LineWidth = 2
        Me.JalnorexLine64.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine64.TabIndex = 19
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine65.LineWidth = 2
        Me.JalnorexLine65.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine65.TabIndex = 1
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine66.LineWidth = 2
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine66.TabIndex = 0
        Me.JalnorexLine66.TabStop = False
        '
        'pnlSub3x2
        '
        Me.pnlSub3x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku19C)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku19B)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku19A)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku19No)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku19x2)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku19x1)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine115)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku18B)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku18A)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku17B)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku17A)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku16B)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku16A)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku15B)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku15A)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2Yen1)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2Yen2)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2Yen3)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku14B)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku14A)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku18x1)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku18x2)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku18No)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku17x1)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku17x2)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku17No)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku18C)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine42)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku17C)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine43)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku16x1)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku16x2)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku16C)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku15C)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku14C)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku13C)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku16No)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku15No)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku15x2)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku15x1)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku14No)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku14x1)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine44)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine45)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku13)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku13No)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine46)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine47)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2ZeiritsuC2)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2ZeiritsuC1)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2ZeiritsuB2)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2ZeiritsuB1)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2ZeiritsuA2)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2ZeiritsuA1)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine49)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine50)
        Me.pnlSub3x2.Controls.Add(Me.lblSub3x2Komoku)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine51)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine52)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine53)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine54)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine55)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine56)
        Me.pnlSub3x2.Controls.Add(Me.lblFhyo5_3Kingaku14x2)
        Me.pnlSub3x2.Controls.Add(Me.JalnorexLine57)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku13A)
        Me.pnlSub3x2.Controls.Add(Me.txtFhyo5_3Kingaku13B)
        Me.pnlSub3x2.Location = New System.Drawing.Point(0, 954)
        Me.pnlSub3x2.Name = "pnlSub3x2"
        Me.pnlSub3x2.Size = New System.Drawing.Size(823, 331)
        Me.pnlSub3x2.TabIndex = 5
        '
        'txtFhyo5_3Kingaku19C
        '
        Me.txtFhyo5_3Kingaku19C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku19C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku19C.ClearAction = GrapeCity.Win.Input.ClearAction.FixedValueOrBlank
        Me.txtFhyo5_3Kingaku19C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub
End Class
