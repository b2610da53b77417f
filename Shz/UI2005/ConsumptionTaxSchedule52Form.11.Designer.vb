Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input
Imports Infragistics.Win


Partial Public Class frmShz6ShuFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblInput3Sub3x1KbnBUnit1
        '
        Me.lblInput3Sub3x1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x1KbnBUnit1.Name = "lblInput3Sub3x1KbnBUnit1"
        Me.lblInput3Sub3x1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnBUnit1.TabIndex = 1791
        Me.lblInput3Sub3x1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnCUnit1
        '
        Me.lblInput3Sub3x1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x1KbnCUnit1.Name = "lblInput3Sub3x1KbnCUnit1"
        Me.lblInput3Sub3x1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnCUnit1.TabIndex = 1790
        Me.lblInput3Sub3x1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnDUnit1
        '
        Me.lblInput3Sub3x1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnDUnit1.Location = New System.Drawing.Point(887, 45)
        Me.lblInput3Sub3x1KbnDUnit1.Name = "lblInput3Sub3x1KbnDUnit1"
        Me.lblInput3Sub3x1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnDUnit1.TabIndex = 1789
        Me.lblInput3Sub3x1KbnDUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku20C
        '
        Me.txtFhyo5_2Kingaku20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20C.Location = New System.Drawing.Point(619, 57)
        Me.txtFhyo5_2Kingaku20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20C.Name = "txtFhyo5_2Kingaku20C"
        Me.txtFhyo5_2Kingaku20C.ReadOnly = True
        Me.txtFhyo5_2Kingaku20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20C.TabIndex = 89
        Me.txtFhyo5_2Kingaku20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20C.Value = Nothing
        '
        'txtFhyo5_2Kingaku20B
        '
        Me.txtFhyo5_2Kingaku20B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20B.Location = New System.Drawing.Point(476, 57)
        Me.txtFhyo5_2Kingaku20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20B.Name = "txtFhyo5_2Kingaku20B"
        Me.txtFhyo5_2Kingaku20B.ReadOnly = True
        Me.txtFhyo5_2Kingaku20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20B.TabIndex = 88
        Me.txtFhyo5_2Kingaku20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20B.Value = Nothing
        '
        'txtFhyo5_2Kingaku20A
        '
        Me.txtFhyo5_2Kingaku20A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20A.Location = New System.Drawing.Point(333, 57)
        Me.txtFhyo5_2Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20A.Name = "txtFhyo5_2Kingaku20A"
        Me.txtFhyo5_2Kingaku20A.ReadOnly = True
        Me.txtFhyo5_2Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20A.TabIndex = 87
        Me.txtFhyo5_2Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20A.Value = Nothing
        '
        'txtFhyo5_2Kingaku20D
        '
        Me.txtFhyo5_2Kingaku20D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku20D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku20D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku20D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20D.Location = New System.Drawing.Point(762, 57)
        Me.txtFhyo5_2Kingaku20D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20D.Name = "txtFhyo5_2Kingaku20D"
        Me.txtFhyo5_2Kingaku20D.ReadOnly = True
        Me.txtFhyo5_2Kingaku20D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20D.TabIndex = 90
        Me.txtFhyo5_2Kingaku20D.TabStop = False
        Me.txtFhyo5_2Kingaku20D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20D.Value = Nothing
        '
        'lblInput3Sub3x1KbnD2
        '
        Appearance233.TextHAlignAsString = "Center"
        Appearance233.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnD2.Appearance = Appearance233
        Me.lblInput3Sub3x1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnD2.Location = New System.Drawing.Point(762, 22)
        Me.lblInput3Sub3x1KbnD2.Name = "lblInput3Sub3x1KbnD2"
        Me.lblInput3Sub3x1KbnD2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnD2.TabIndex = 9
        Me.lblInput3Sub3x1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x1KbnD1
        '
        Appearance234.TextHAlignAsString = "Center"
        Appearance234.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnD1.Appearance = Appearance234
        Me.lblInput3Sub3x1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnD1.Location = New System.Drawing.Point(762, 2)
        Me.lblInput3Sub3x1KbnD1.Name = "lblInput3Sub3x1KbnD1"
        Me.lblInput3Sub3x1KbnD1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnD1.TabIndex = 8
        Me.lblInput3Sub3x1KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub3x1KbnC2
        '
        Appearance237.TextHAlignAsString = "Center"
        Appearance237.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnC2.Appearance = Appearance237
        Me.lblInput3Sub3x1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnC2.Location = New System.Drawing.Point(619, 22)
        Me.lblInput3Sub3x1KbnC2.Name = "lblInput3Sub3x1KbnC2"
        Me.lblInput3Sub3x1KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnC2.TabIndex = 7
        Me.lblInput3Sub3x1KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x1KbnC1
        '
        Appearance238.TextHAlignAsString = "Center"
        Appearance238.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnC1.Appearance = Appearance238
        Me.lblInput3Sub3x1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnC1.Location = New System.Drawing.Point(619, 2)
        Me.lblInput3Sub3x1KbnC1.Name = "lblInput3Sub3x1KbnC1"
        Me.lblInput3Sub3x1KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnC1.TabIndex = 6
        Me.lblInput3Sub3x1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x1KbnB2
        '
        Appearance235.TextHAlignAsString = "Center"
        Appearance235.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnB2.Appearance = Appearance235
        Me.lblInput3Sub3x1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnB2.Location = New System.Drawing.Point(476, 22)
        Me.lblInput3Sub3x1KbnB2.Name = "lblInput3Sub3x1KbnB2"
        Me.lblInput3Sub3x1KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnB2.TabIndex = 4
        Me.lblInput3Sub3x1KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x1KbnB1
        '
        Appearance236.TextHAlignAsString = "Center"
        Appearance236.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnB1.Appearance = Appearance236
        Me.lblInput3Sub3x1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnB1.Location = New System.Drawing.Point(476, 2)
        Me.lblInput3Sub3x1KbnB1.Name = "lblInput3Sub3x1KbnB1"
        Me.lblInput3Sub3x1KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnB1.TabIndex = 3
        Me.lblInput3Sub3x1KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x1KbnA2
        '
        Appearance239.TextHAlignAsString = "Center"
        Appearance239.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnA2.Appearance = Appearance239
        Me.lblInput3Sub3x1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnA2.Location = New System.Drawing.Point(333, 22)
        Me.lblInput3Sub3x1KbnA2.Name = "lblInput3Sub3x1KbnA2"
        Me.lblInput3Sub3x1KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnA2.TabIndex = 2
        Me.lblInput3Sub3x1KbnA2.Text = "Ａ"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(759, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine58.TabIndex = 55
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine59.TabIndex = 5
        Me.JalnorexLine59.TabStop = False
        '
        'lblInput3Sub3x1KbnA1
        '
        Appearance240.TextHAlignAsString = "Center"
        Appearance240.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnA1.Appearance = Appearance240
        Me.lblInput3Sub3x1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnA1.Location = New System.Drawing.Point(333, 2)
        Me.lblInput3Sub3x1KbnA1.Name = "lblInput3Sub3x1KbnA1"
        Me.lblInput3Sub3x1KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnA1.TabIndex = 1
        Me.lblInput3Sub3x1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(473, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine60.TabIndex = 53
        Me.JalnorexLine60.TabStop = False
        '
        'lblInput3Sub1x1Keisanshiki
        '
        Appearance241.TextHAlignAsString = "Center"
        Appearance241.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1x1Keisanshiki.Appearance = Appearance241
        Me.lblInput3Sub1x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub1x1Keisanshiki.Name = "lblInput3Sub1x1Keisanshiki"
        Me.lblInput3Sub1x1Keisanshiki.Size = New System.Drawing.Size(328, 40)
        Me.lblInput3Sub1x1Keisanshiki.TabIndex = 0
        Me.lblInput3Sub1x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(330, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine61.TabIndex = 51
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(903, 1)
        Me.JalnorexLine62.TabIndex = 10
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(901, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine63.TabIndex = 3
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.LineWidth = 2
        Me.JalnorexLine64.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine64.TabIndex = 19
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.LineWidth = 2
        Me.JalnorexLine65.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(901, 2)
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
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango19)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku19x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku19x1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine115)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnAUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnBUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnCUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnDUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku18x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku18x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango18)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku17x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku17x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango17)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18D)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17D)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku16x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku16x2)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14D)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13D)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango16)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango15)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku15x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku15x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango14)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku14x1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku13)
        Me.pnlInput3Sub2.Controls.Add(Me.lblKomokuBango13)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnD2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnD1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnC2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnC1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnB2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnB1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnA2)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnA1)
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
        Me.pnlInput3Sub2.Location = New System.Drawing.Point(0, 895)
        Me.pnlInput3Sub2.Name = "pnlInput3Sub2"
        Me.pnlInput3Sub2.Size = New System.Drawing.Size(823, 331)
        Me.pnlInput3Sub2.TabIndex = 5
        '
        'txtFhyo5_2Kingaku19D
        '
        Me.txtFhyo5_2Kingaku19D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku19D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku19D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku19D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19D.Location = New System.Drawing.Point(664, 295)
        Me.txtFhyo5_2Kingaku19D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19D.Name = "txtFhyo5_2Kingaku19D"
        Me.txtFhyo5_2Kingaku19D.ReadOnly = True
        Me.txtFhyo5_2Kingaku19D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku19D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19D.TabIndex = 86
        Me.txtFhyo5_2Kingaku19D.TabStop = False
        Me.txtFhyo5_2Kingaku19D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku19D.Value = Nothing
        '
        'txtFhyo5_2Kingaku19C
        '
        Me.txtFhyo5_2Kingaku19C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku19C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19C.Location = New System.Drawing.Point(503, 295)
        Me.txtFhyo5_2Kingaku19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19C.Name = "txtFhyo5_2Kingaku19C"
        Me.txtFhyo5_2Kingaku19C.ReadOnly = True
    End Sub

End Class
