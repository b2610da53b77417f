Partial Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        CType(Me.lblFhyo5_1Kingaku23x2, Infragistics.Win.Misc.ControlBase).Text = "(⑦F+⑨F)/⑥F ≧75%"
        CType(Me.lblFhyo5_1Kingaku23x4, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku23x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku23x4.Location = New System.Drawing.Point(188, 89)
        Me.lblFhyo5_1Kingaku23x4.Name = "lblFhyo5_1Kingaku23x4"
        Me.lblFhyo5_1Kingaku23x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku23x4.TabIndex = 23
        CType(Me.lblFhyo5_1Kingaku23x4, Infragistics.Win.Misc.ControlBase).Text = "⑭×90%＋(⑬－⑭)×70%"
        CType(Me.lblFhyo5_1Kingaku23x5, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku23x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku23x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku23x5.Location = New System.Drawing.Point(186, 108)
        Me.lblFhyo5_1Kingaku23x5.Name = "lblFhyo5_1Kingaku23x5"
        Me.lblFhyo5_1Kingaku23x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku23x5.TabIndex = 24
        CType(Me.lblFhyo5_1Kingaku23x5, Infragistics.Win.Misc.ControlBase).Text = "　⑬　"
        CType(Me.lblFhyo5_1Kingaku23x3, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku23x3.Location = New System.Drawing.Point(161, 101)
        Me.lblFhyo5_1Kingaku23x3.Name = "lblFhyo5_1Kingaku23x3"
        Me.lblFhyo5_1Kingaku23x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku23x3.TabIndex = 22
        CType(Me.lblFhyo5_1Kingaku23x3, Infragistics.Win.Misc.ControlBase).Text = "④×"
        CType(Me.lblFhyo5_1Kingaku23x1, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku23x1.Location = New System.Drawing.Point(2, 89)
        Me.lblFhyo5_1Kingaku23x1.Name = "lblFhyo5_1Kingaku23x1"
        Me.lblFhyo5_1Kingaku23x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku23x1.TabIndex = 20
        CType(Me.lblFhyo5_1Kingaku23x1, Infragistics.Win.Misc.ControlBase).Text = "第一種事業及び第三種事業"
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 83)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine84.TabIndex = 695
        Me.JalnorexLine84.TabStop = False
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku22E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku22E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku22E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku22E.Location = New System.Drawing.Point(645, 56)
        Me.txtFhyo5_1Kingaku22E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku22E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku22E.Name = "txtFhyo5_1Kingaku22E"
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.EditBase).ReadOnly = True
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku22E.Size = New System.Drawing.Size(138, 25)
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku22E.TabIndex = 101
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo5_1Kingaku22E, GrapeCity.Win.Input.Number).Value = Nothing
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku22D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku22D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku22D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku22D.Location = New System.Drawing.Point(502, 56)
        Me.txtFhyo5_1Kingaku22D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku22D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku22D.Name = "txtFhyo5_1Kingaku22D"
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.EditBase).ReadOnly = True
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku22D.Size = New System.Drawing.Size(138, 25)
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku22D.TabIndex = 100
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo5_1Kingaku22D, GrapeCity.Win.Input.Number).Value = Nothing
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku22F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku22F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku22F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku22F.Location = New System.Drawing.Point(788, 56)
        Me.txtFhyo5_1Kingaku22F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku22F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku22F.Name = "txtFhyo5_1Kingaku22F"
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.EditBase).ReadOnly = True
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku22F.Size = New System.Drawing.Size(138, 25)
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku22F.TabIndex = 102
        Me.txtFhyo5_1Kingaku22F.TabStop = False
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo5_1Kingaku22F, GrapeCity.Win.Input.Number).Value = Nothing
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        CType(Me.lblFhyo5_1Kingaku22No, Infragistics.Win.Misc.ControlBase).Appearance = Appearance38
        CType(Me.lblFhyo5_1Kingaku22No, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku22No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku22No.Location = New System.Drawing.Point(338, 43)
        Me.lblFhyo5_1Kingaku22No.Name = "lblFhyo5_1Kingaku22No"
        Me.lblFhyo5_1Kingaku22No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku22No.TabIndex = 15
        CType(Me.lblFhyo5_1Kingaku22No, Infragistics.Win.Misc.ControlBase).Text = "22"
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine79.TabIndex = 9
        Me.JalnorexLine79.TabStop = False
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine80.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine80.TabIndex = 5
        Me.JalnorexLine80.TabStop = False
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine81.TabIndex = 3
        Me.JalnorexLine81.TabStop = False
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine82.TabIndex = 1
        Me.JalnorexLine82.TabStop = False
        CType(Me.lblFhyo5_1Kingaku22x2, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku22x2.Location = New System.Drawing.Point(15, 64)
        Me.lblFhyo5_1Kingaku22x2.Name = "lblFhyo5_1Kingaku22x2"
        Me.lblFhyo5_1Kingaku22x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku22x2.TabIndex = 11
        CType(Me.lblFhyo5_1Kingaku22x2, Infragistics.Win.Misc.ControlBase).Text = "(⑦F+⑧F)/⑥F ≧75%"
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        CType(Me.lblInput3Sub3x3x2KbnF2, Infragistics.Win.Misc.ControlBase).Appearance = Appearance39
        CType(Me.lblInput3Sub3x3x2KbnF2, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnF2.Location = New System.Drawing.Point(788, 22)
        Me.lblInput3Sub3x3x2KbnF2.Name = "lblInput3Sub3x3x2KbnF2"
        Me.lblInput3Sub3x3x2KbnF2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnF2.TabIndex = 8
        CType(Me.lblInput3Sub3x3x2KbnF2, Infragistics.Win.Misc.ControlBase).Text = "（Ｘ＋Ｄ＋Ｅ）"
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Bottom"
        CType(Me.lblInput3Sub3x3x2KbnF1, Infragistics.Win.Misc.ControlBase).Appearance = Appearance40
        CType(Me.lblInput3Sub3x3x2KbnF1, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnF1.Location = New System.Drawing.Point(788, 2)
        Me.lblInput3Sub3x3x2KbnF1.Name = "lblInput3Sub3x3x2KbnF1"
        Me.lblInput3Sub3x3x2KbnF1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnF1.TabIndex = 7
        CType(Me.lblInput3Sub3x3x2KbnF1, Infragistics.Win.Misc.ControlBase).Text = "合計 Ｆ"
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        CType(Me.lblInput3Sub3x3x2KbnE2, Infragistics.Win.Misc.ControlBase).Appearance = Appearance41
        CType(Me.lblInput3Sub3x3x2KbnE2, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnE2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x3x2KbnE2.Name = "lblInput3Sub3x3x2KbnE2"
        Me.lblInput3Sub3x3x2KbnE2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnE2.TabIndex = 6
        CType(Me.lblInput3Sub3x3x2KbnE2, Infragistics.Win.Misc.ControlBase).Text = "Ｅ"
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Bottom"
        CType(Me.lblInput3Sub3x3x2KbnE1, Infragistics.Win.Misc.ControlBase).Appearance = Appearance42
        CType(Me.lblInput3Sub3x3x2KbnE1, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnE1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x3x2KbnE1.Name = "lblInput3Sub3x3x2KbnE1"
        Me.lblInput3Sub3x3x2KbnE1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnE1.TabIndex = 65
        CType(Me.lblInput3Sub3x3x2KbnE1, Infragistics.Win.Misc.ControlBase).Text = "税率7.8％適用分"
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        CType(Me.lblInput3Sub3x3x2KbnD2, Infragistics.Win.Misc.ControlBase).Appearance = Appearance43
        CType(Me.lblInput3Sub3x3x2KbnD2, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnD2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x3x2KbnD2.Name = "lblInput3Sub3x3x2KbnD2"
        Me.lblInput3Sub3x3x2KbnD2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnD2.TabIndex = 4
        CType(Me.lblInput3Sub3x3x2KbnD2, Infragistics.Win.Misc.ControlBase).Text = "Ｄ"
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Bottom"
        CType(Me.lblInput3Sub3x3x2KbnD1, Infragistics.Win.Misc.ControlBase).Appearance = Appearance44
        CType(Me.lblInput3Sub3x3x2KbnD1, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnD1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x3x2KbnD1.Name = "lblInput3Sub3x3x2KbnD1"
        Me.lblInput3Sub3x3x2KbnD1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnD1.TabIndex = 63
        CType(Me.lblInput3Sub3x3x2KbnD1, Infragistics.Win.Misc.ControlBase).Text = "税率6.24％適用分"
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        CType(Me.lblInput3Sub3x3x2KbnX2, Infragistics.Win.Misc.ControlBase).Appearance = Appearance45
        CType(Me.lblInput3Sub3x3x2KbnX2, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnX2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x3x2KbnX2.Name = "lblInput3Sub3x3x2KbnX2"
        Me.lblInput3Sub3x3x2KbnX2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnX2.TabIndex = 2
        CType(Me.lblInput3Sub3x3x2KbnX2, Infragistics.Win.Misc.ControlBase).Text = "Ｘ"
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Bottom"
        CType(Me.lblInput3Sub3x3x2KbnX1, Infragistics.Win.Misc.ControlBase).Appearance = Appearance46
        CType(Me.lblInput3Sub3x3x2KbnX1, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnX1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x3x2KbnX1.Name = "lblInput3Sub3x3x2KbnX1"
        Me.lblInput3Sub3x3x2KbnX1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnX1.TabIndex = 58
        CType(Me.lblInput3Sub3x3x2KbnX1, Infragistics.Win.Misc.ControlBase).Text = "旧税率分小計"
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        CType(Me.lblInput3Sub3x3x2Keisanshiki, Infragistics.Win.Misc.ControlBase).Appearance = Appearance47
        CType(Me.lblInput3Sub3x3x2Keisanshiki, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x2Keisanshiki.Name = "lblInput3Sub3x3x2Keisanshiki"
        Me.lblInput3Sub3x3x2Keisanshiki.Size = New System.Drawing.Size(354, 40)
        Me.lblInput3Sub3x3x2Keisanshiki.TabIndex = 0
        CType(Me.lblInput3Sub3x3x2Keisanshiki, Infragistics.Win.Misc.ControlBase).Text = "控除対象仕入税額の計算式区分"
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine77.TabIndex = 59
        Me.JalnorexLine77.TabStop = False
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(2, 655)
        Me.JalnorexLine89.TabIndex = 3
        Me.JalnorexLine89.TabStop = False
        Me.JalnorexLine90.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine90.LineWidth = 2
        Me.JalnorexLine90.Location = New System.Drawing.Point(2, 657)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine90.TabIndex = 2
        Me.JalnorexLine90.TabStop = False
        Me.JalnorexLine91.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.LineWidth = 2
        Me.JalnorexLine91.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine91.TabIndex = 1
        Me.JalnorexLine91.TabStop = False
        Me.JalnorexLine92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine92.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine92.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 659)
        Me.JalnorexLine92.TabIndex = 0
        Me.JalnorexLine92.TabStop = False
        CType(Me.lblFhyo5_1Kingaku22x4, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku22x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku22x4.Location = New System.Drawing.Point(188, 53)
        Me.lblFhyo5_1Kingaku22x4.Name = "lblFhyo5_1Kingaku22x4"
        Me.lblFhyo5_1Kingaku22x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku22x4.TabIndex = 12
        CType(Me.lblFhyo5_1Kingaku22x4, Infragistics.Win.Misc.ControlBase).Text = "⑭×90%＋(⑬－⑭)×80%"
        Appearance48.TextHAlignAsString = "Center"
        CType(Me.lblFhyo5_1Kingaku22x5, Infragistics.Win.Misc.ControlBase).Appearance = Appearance48
        CType(Me.lblFhyo5_1Kingaku22x5, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku22x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku22x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku22x5.Location = New System.Drawing.Point(186, 67)
        Me.lblFhyo5_1Kingaku22x5.Name = "lblFhyo5_1Kingaku22x5"
        Me.lblFhyo5_1Kingaku22x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku22x5.TabIndex = 14
        CType(Me.lblFhyo5_1Kingaku22x5, Infragistics.Win.Misc.ControlBase).Text = "　⑬　"
        CType(Me.lblFhyo5_1Kingaku22x3, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku22x3.Location = New System.Drawing.Point(161, 60)
        Me.lblFhyo5_1Kingaku22x3.Name = "lblFhyo5_1Kingaku22x3"
        Me.lblFhyo5_1Kingaku22x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku22x3.TabIndex = 13
        CType(Me.lblFhyo5_1Kingaku22x3, Infragistics.Win.Misc.ControlBase).Text = "④×"
        CType(Me.lblFhyo5_1Kingaku22x1, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku22x1.Location = New System.Drawing.Point(2, 48)
        Me.lblFhyo5_1Kingaku22x1.Name = "lblFhyo5_1Kingaku22x1"
        Me.lblFhyo5_1Kingaku22x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku22x1.TabIndex = 10
        CType(Me.lblFhyo5_1Kingaku22x1, Infragistics.Win.Misc.ControlBase).Text = "第一種事業及び第二種事業"
        CType(Me.lblInput3Sub3x2x2SubTitle, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x2SubTitle.Location = New System.Drawing.Point(32, 1618)
        Me.lblInput3Sub3x2x2SubTitle.Name = "lblInput3Sub3x2x2SubTitle"
        Me.lblInput3Sub3x2x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x2SubTitle.TabIndex = 8
        CType(Me.lblInput3Sub3x2x2SubTitle, Infragistics.Win.Misc.ControlBase).Text = "（ロ）２種類の事業で75％以上"
        CType(Me.lblInput3Sub3x2x1SubTitle, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x1SubTitle.Location = New System.Drawing.Point(32, 1498)
        Me.lblInput3Sub3x2x1SubTitle.Name = "lblInput3Sub3x2x1SubTitle"
        Me.lblInput3Sub3x2x1SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x1SubTitle.TabIndex = 9
        CType(Me.lblInput3Sub3x2x1SubTitle, Infragistics.Win.Misc.ControlBase).Text = "（イ）１種類の事業で75％以上"
        CType(Me.lblInput3Sub3x2SubTitle, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2SubTitle.Location = New System.Drawing.Point(20, 1482)
        Me.lblInput3Sub3x2SubTitle.Name = "lblInput3Sub3x2SubTitle"
        Me.lblInput3Sub3x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2SubTitle.TabIndex = 8
        CType(Me.lblInput3Sub3x2SubTitle, Infragistics.Win.Misc.ControlBase).Text = "ロ 特例計算を適用する場合"
        Me.pnlInput3Sub3x2x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_1Kingaku21X)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_1Kingaku21x2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_1Kingaku21x1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_1Kingaku21NoMaruKigo)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnXUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnDUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnEUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnFUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_1Kingaku21E)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_1Kingaku21D)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_1Kingaku21F)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_1Kingaku21No)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnF2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnF1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnE2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnE1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnD2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnD1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnX2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnX1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1Keisanshiki)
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
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku21X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku21X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku21X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku21X.Location = New System.Drawing.Point(359, 57)
        Me.txtFhyo5_1Kingaku21X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku21X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku21X.Name = "txtFhyo5_1Kingaku21X"
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.EditBase).ReadOnly = True
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_1Kingaku21X.Size = New System.Drawing.Size(138, 25)
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku21X.TabIndex = 95
        Me.txtFhyo5_1Kingaku21X.TabStop = False
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo5_1Kingaku21X, GrapeCity.Win.Input.Number).Value = Nothing
        CType(Me.lblFhyo5_1Kingaku21x2, Infragistics.Win.Misc.ControlBase).BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblFhyo5_1Kingaku21x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku21x2.JustifyPaddingLeft = 10
        Me.lblFhyo5_1Kingaku21x2.JustifyPaddingRight = 10

    End Sub

End Class
