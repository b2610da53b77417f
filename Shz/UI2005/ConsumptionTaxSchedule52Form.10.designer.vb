Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim LineFushiyo1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineFushiyo2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineFushiyo3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineFushiyo99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineFushiyo99_2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineFushiyo99_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineControlBase17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineControlBase18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineControlBase4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineControlBase20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineControlBase6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineControlBase19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LineControlBase_3Sub3x1_42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        txtFhyo5_2Kingaku21C.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_2Kingaku21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_2Kingaku21C.TabIndex = 93
        txtFhyo5_2Kingaku21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFhyo5_2Kingaku21C.Value = Nothing
        '
        txtFhyo5_2Kingaku21B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        txtFhyo5_2Kingaku21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo5_2Kingaku21B.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditClear
        txtFhyo5_2Kingaku21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_2Kingaku21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_2Kingaku21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_2Kingaku21B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        txtFhyo5_2Kingaku21B.Location = New System.Drawing.Point(476, 57)
        txtFhyo5_2Kingaku21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_2Kingaku21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_2Kingaku21B.Name = "txtFhyo5_2Kingaku21B"
        txtFhyo5_2Kingaku21B.ReadOnly = True
        txtFhyo5_2Kingaku21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtFhyo5_2Kingaku21B.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_2Kingaku21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_2Kingaku21B.TabIndex = 92
        txtFhyo5_2Kingaku21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFhyo5_2Kingaku21B.Value = Nothing
        '
        txtFhyo5_2Kingaku21A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        txtFhyo5_2Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo5_2Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditClear
        txtFhyo5_2Kingaku21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_2Kingaku21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_2Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_2Kingaku21A.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        txtFhyo5_2Kingaku21A.Location = New System.Drawing.Point(333, 57)
        txtFhyo5_2Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_2Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_2Kingaku21A.Name = "txtFhyo5_2Kingaku21A"
        txtFhyo5_2Kingaku21A.ReadOnly = True
        txtFhyo5_2Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtFhyo5_2Kingaku21A.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_2Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_2Kingaku21A.TabIndex = 91
        txtFhyo5_2Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFhyo5_2Kingaku21A.Value = Nothing
        '
        txtFhyo5_2Kingaku21D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo5_2Kingaku21D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo5_2Kingaku21D.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditClear
        txtFhyo5_2Kingaku21D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo5_2Kingaku21D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_2Kingaku21D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_2Kingaku21D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_2Kingaku21D.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        txtFhyo5_2Kingaku21D.Location = New System.Drawing.Point(762, 57)
        txtFhyo5_2Kingaku21D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_2Kingaku21D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_2Kingaku21D.Name = "txtFhyo5_2Kingaku21D"
        txtFhyo5_2Kingaku21D.ReadOnly = True
        txtFhyo5_2Kingaku21D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtFhyo5_2Kingaku21D.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_2Kingaku21D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_2Kingaku21D.TabIndex = 94
        txtFhyo5_2Kingaku21D.TabStop = False
        txtFhyo5_2Kingaku21D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtFhyo5_2Kingaku21D.Value = Nothing
        '
        LineFushiyo1.TextHAlignAsString = "Center"
        LineFushiyo1.TextVAlignAsString = "Middle"
        lblKomokuBango21.Appearance = LineFushiyo1
        lblKomokuBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKomokuBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKomokuBango21.Location = New System.Drawing.Point(312, 44)
        lblKomokuBango21.Name = "lblKomokuBango21"
        lblKomokuBango21.Size = New System.Drawing.Size(18, 39)
        lblKomokuBango21.TabIndex = 11
        lblKomokuBango21.Text = "21"
        '
        JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine67.Location = New System.Drawing.Point(310, 43)
        JalnorexLine67.Name = "JalnorexLine67"
        JalnorexLine67.Size = New System.Drawing.Size(1, 41)
        JalnorexLine67.TabIndex = 65
        JalnorexLine67.TabStop = False
        '
        LineFushiyo2.TextHAlignAsString = "Center"
        LineFushiyo2.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnD2.Appearance = LineFushiyo2
        lblInput3Sub3x3x1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnD2.Location = New System.Drawing.Point(762, 22)
        lblInput3Sub3x3x1KbnD2.Name = "lblInput3Sub3x3x1KbnD2"
        lblInput3Sub3x3x1KbnD2.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnD2.TabIndex = 8
        lblInput3Sub3x3x1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        LineFushiyo3.TextHAlignAsString = "Center"
        LineFushiyo3.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnD1.Appearance = LineFushiyo3
        lblInput3Sub3x3x1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnD1.Location = New System.Drawing.Point(762, 2)
        lblInput3Sub3x3x1KbnD1.Name = "lblInput3Sub3x3x1KbnD1"
        lblInput3Sub3x3x1KbnD1.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnD1.TabIndex = 7
        lblInput3Sub3x3x1KbnD1.Text = "合計 Ｄ"
        '
        LineFushiyo99.TextHAlignAsString = "Center"
        LineFushiyo99.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnC2.Appearance = LineFushiyo99
        lblInput3Sub3x3x1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnC2.Location = New System.Drawing.Point(619, 22)
        lblInput3Sub3x3x1KbnC2.Name = "lblInput3Sub3x3x1KbnC2"
        lblInput3Sub3x3x1KbnC2.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnC2.TabIndex = 6
        lblInput3Sub3x3x1KbnC2.Text = "Ｃ"
        '
        LineFushiyo99_2.TextHAlignAsString = "Center"
        LineFushiyo99_2.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnC1.Appearance = LineFushiyo99_2
        lblInput3Sub3x3x1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnC1.Location = New System.Drawing.Point(619, 2)
        lblInput3Sub3x3x1KbnC1.Name = "lblInput3Sub3x3x1KbnC1"
        lblInput3Sub3x3x1KbnC1.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnC1.TabIndex = 5
        lblInput3Sub3x3x1KbnC1.Text = "税率6.3％適用分"
        '
        LineFushiyo99_3.TextHAlignAsString = "Center"
        LineFushiyo99_3.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnB2.Appearance = LineFushiyo99_3
        lblInput3Sub3x3x1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnB2.Location = New System.Drawing.Point(476, 22)
        lblInput3Sub3x3x1KbnB2.Name = "lblInput3Sub3x3x1KbnB2"
        lblInput3Sub3x3x1KbnB2.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnB2.TabIndex = 4
        lblInput3Sub3x3x1KbnB2.Text = "Ｂ"
        '
        LineControlBase17.TextHAlignAsString = "Center"
        LineControlBase17.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnB1.Appearance = LineControlBase17
        lblInput3Sub3x3x1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnB1.Location = New System.Drawing.Point(476, 2)
        lblInput3Sub3x3x1KbnB1.Name = "lblInput3Sub3x3x1KbnB1"
        lblInput3Sub3x3x1KbnB1.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnB1.TabIndex = 3
        lblInput3Sub3x3x1KbnB1.Text = "税率４％適用分"
        '
        LineControlBase18.TextHAlignAsString = "Center"
        LineControlBase18.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnA2.Appearance = LineControlBase18
        lblInput3Sub3x3x1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnA2.Location = New System.Drawing.Point(333, 22)
        lblInput3Sub3x3x1KbnA2.Name = "lblInput3Sub3x3x1KbnA2"
        lblInput3Sub3x3x1KbnA2.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnA2.TabIndex = 2
        lblInput3Sub3x3x1KbnA2.Text = "Ａ"
        '
        JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine68.Location = New System.Drawing.Point(759, 0)
        JalnorexLine68.Name = "JalnorexLine68"
        JalnorexLine68.Size = New System.Drawing.Size(1, 84)
        JalnorexLine68.TabIndex = 55
        JalnorexLine68.TabStop = False
        '
        JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine69.Location = New System.Drawing.Point(616, 0)
        JalnorexLine69.Name = "JalnorexLine69"
        JalnorexLine69.Size = New System.Drawing.Size(1, 84)
        JalnorexLine69.TabIndex = 54
        JalnorexLine69.TabStop = False
        '
        LineControlBase4.TextHAlignAsString = "Center"
        LineControlBase4.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnA1.Appearance = LineControlBase4
        lblInput3Sub3x3x1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1KbnA1.Location = New System.Drawing.Point(333, 2)
        lblInput3Sub3x3x1KbnA1.Name = "lblInput3Sub3x3x1KbnA1"
        lblInput3Sub3x3x1KbnA1.Size = New System.Drawing.Size(138, 20)
        lblInput3Sub3x3x1KbnA1.TabIndex = 1
        lblInput3Sub3x3x1KbnA1.Text = "税率３％適用分"
        '
        JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine70.Location = New System.Drawing.Point(473, 0)
        JalnorexLine70.Name = "JalnorexLine70"
        JalnorexLine70.Size = New System.Drawing.Size(1, 84)
        JalnorexLine70.TabIndex = 53
        JalnorexLine70.TabStop = False
        '
        LineControlBase20.TextHAlignAsString = "Center"
        LineControlBase20.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1Keisanshiki.Appearance = LineControlBase20
        lblInput3Sub3x3x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x3x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x3x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        lblInput3Sub3x3x1Keisanshiki.Name = "lblInput3Sub3x3x1Keisanshiki"
        lblInput3Sub3x3x1Keisanshiki.Size = New System.Drawing.Size(328, 40)
        lblInput3Sub3x3x1Keisanshiki.TabIndex = 0
        lblInput3Sub3x3x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine71.Location = New System.Drawing.Point(330, 0)
        JalnorexLine71.Name = "JalnorexLine71"
        JalnorexLine71.Size = New System.Drawing.Size(1, 84)
        JalnorexLine71.TabIndex = 51
        JalnorexLine71.TabStop = False
        '
        JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        JalnorexLine72.Location = New System.Drawing.Point(0, 42)
        JalnorexLine72.Name = "JalnorexLine72"
        JalnorexLine72.Size = New System.Drawing.Size(902, 1)
        JalnorexLine72.TabIndex = 52
        JalnorexLine72.TabStop = False
        '
        JalnorexLine73.Dock = System.Windows.Forms.DockStyle.Right
        JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine73.LineWidth = 2
        JalnorexLine73.Location = New System.Drawing.Point(901, 2)
        JalnorexLine73.Name = "JalnorexLine73"
        JalnorexLine73.Size = New System.Drawing.Size(2, 82)
        JalnorexLine73.TabIndex = 3
        JalnorexLine73.TabStop = False
        '
        JalnorexLine74.Dock = System.Windows.Forms.DockStyle.Bottom
        JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        JalnorexLine74.LineWidth = 2
        JalnorexLine74.Location = New System.Drawing.Point(2, 84)
        JalnorexLine74.Name = "JalnorexLine74"
        JalnorexLine74.Size = New System.Drawing.Size(901, 2)
        JalnorexLine74.TabIndex = 16
        JalnorexLine74.TabStop = False
        '
        JalnorexLine75.Dock = System.Windows.Forms.DockStyle.Top
        JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        JalnorexLine75.LineWidth = 2
        JalnorexLine75.Location = New System.Drawing.Point(2, 0)
        JalnorexLine75.Name = "JalnorexLine75"
        JalnorexLine75.Size = New System.Drawing.Size(901, 2)
        JalnorexLine75.TabIndex = 1
        JalnorexLine75.TabStop = False
        '
        JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine76.Dock = System.Windows.Forms.DockStyle.Left
        JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine76.LineWidth = 2
        JalnorexLine76.Location = New System.Drawing.Point(0, 0)
        JalnorexLine76.Name = "JalnorexLine76"
        JalnorexLine76.Size = New System.Drawing.Size(2, 86)
        JalnorexLine76.TabIndex = 0
        JalnorexLine76.TabStop = False
        '
        lblInput3Sub3x1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        lblInput3Sub3x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x1SubTitle.Location = New System.Drawing.Point(20, 1303)
        lblInput3Sub3x1SubTitle.Name = "lblInput3Sub3x1SubTitle"
        lblInput3Sub3x1SubTitle.Size = New System.Drawing.Size(464, 16)
        lblInput3Sub3x1SubTitle.TabIndex = 7
        lblInput3Sub3x1SubTitle.Text = "イ 原則計算を適用する場合"
        '
        MinusComment2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        MinusComment2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MinusComment2Label.Location = New System.Drawing.Point(8, 1251)
        MinusComment2Label.Name = "MinusComment2Label"
        MinusComment2Label.Size = New System.Drawing.Size(610, 16)
        MinusComment2Label.TabIndex = 6
        MinusComment2Label.Text = "　なお、印刷の際は2段書きで上段に0円、下段の括弧内にマイナス金額を出力します。"
        '
        MinusComment1Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        MinusComment1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MinusComment1Label.Location = New System.Drawing.Point(8, 1232)
        MinusComment1Label.Name = "MinusComment1Label"
        MinusComment1Label.Size = New System.Drawing.Size(464, 16)
        MinusComment1Label.TabIndex = 6
        MinusComment1Label.Text = "※マイナス金額は0円として扱われます。"
        '
        lblInput3Sub3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        lblInput3Sub3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3SubTitle.Location = New System.Drawing.Point(8, 1281)
        lblInput3Sub3SubTitle.Name = "lblInput3Sub3SubTitle"
        lblInput3Sub3SubTitle.Size = New System.Drawing.Size(464, 16)
        lblInput3Sub3SubTitle.TabIndex = 6
        lblInput3Sub3SubTitle.Text = "(3) 控除対象仕入税額の計算式区分の明細"
        '
        pnlInput3Sub3x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoR)
        pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoRB)
        pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoLB)
        pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku20x3)
        pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku20x1)
        pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoRT)
        pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoLT)
        pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoL)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine41)
        pnlInput3Sub3x1.Controls.Add(Me.lblKomokuBango20)
        pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku20x2)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnAUnit1)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnBUnit1)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnCUnit1)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnDUnit1)
        pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20C)
        pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20B)
        pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20A)
        pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20D)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnD2)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnD1)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnC2)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnC1)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnB2)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnB1)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnA2)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine58)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine59)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnA1)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine60)
        pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub1x1Keisanshiki)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine61)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine62)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine63)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine64)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine65)
        pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine66)
        pnlInput3Sub3x1.Location = New System.Drawing.Point(1, 1319)
        pnlInput3Sub3x1.Name = "pnlInput3Sub3x1"
        pnlInput3Sub3x1.Size = New System.Drawing.Size(903, 86)
        pnlInput3Sub3x1.TabIndex = 6
        '
        lnKikkoKakkoR.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lnKikkoKakkoR.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        lnKikkoKakkoR.Location = New System.Drawing.Point(307, 52)
        lnKikkoKakkoR.Name = "lnKikkoKakkoR"
        lnKikkoKakkoR.Size = New System.Drawing.Size(1, 26)
        lnKikkoKakkoR.TabIndex = 1796
        lnKikkoKakkoR.TabStop = False
        '
        lnKikkoKakkoRB.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lnKikkoKakkoRB.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DiagonalUp
        lnKikkoKakkoRB.Location = New System.Drawing.Point(304, 76)
        lnKikkoKakkoRB.Name = "lnKikkoKakkoRB"
        lnKikkoKakkoRB.Size = New System.Drawing.Size(4, 4)
        lnKikkoKakkoRB.TabIndex = 1797
        lnKikkoKakkoRB.TabStop = False
        '
        lnKikkoKakkoLB.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lnKikkoKakkoLB.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DiagonalDown
        lnKikkoKakkoLB.Location = New System.Drawing.Point(60, 76)
        lnKikkoKakkoLB.Name = "lnKikkoKakkoLB"
        lnKikkoKakkoLB.Size = New System.Drawing.Size(4, 4)
        lnKikkoKakkoLB.TabIndex = 1795
        lnKikkoKakkoLB.TabStop = False
        '
        LineControlBase6.TextHAlignAsString = "Center"
        lblFhyo5_2Kingaku20x3.Appearance = LineControlBase6
        lblFhyo5_2Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo5_2Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        lblFhyo5_2Kingaku20x3.JustifyFull = True
        lblFhyo5_2Kingaku20x3.Location = New System.Drawing.Point(61, 65)
        lblFhyo5_2Kingaku20x3.Name = "lblFhyo5_2Kingaku20x3"
        lblFhyo5_2Kingaku20x3.Size = New System.Drawing.Size(245, 14)
        lblFhyo5_2Kingaku20x3.TabIndex = 13
        lblFhyo5_2Kingaku20x3.Text = "　⑬　"
        '
        lblFhyo5_2Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo5_2Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        lblFhyo5_2Kingaku20x1.Location = New System.Drawing.Point(2, 51)
        lblFhyo5_2Kingaku20x1.Name = "lblFhyo5_2Kingaku20x1"
        lblFhyo5_2Kingaku20x1.Size = New System.Drawing.Size(58, 20)
        lblFhyo5_2Kingaku20x1.TabIndex = 11
        lblFhyo5_2Kingaku20x1.Text = "④×" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " みなし仕入率"
        '
        lnKikkoKakkoRT.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lnKikkoKakkoRT.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DiagonalDown
        lnKikkoKakkoRT.Location = New System.Drawing.Point(304, 48)
        lnKikkoKakkoRT.Name = "lnKikkoKakkoRT"
        lnKikkoKakkoRT.Size = New System.Drawing.Size(4, 4)
        lnKikkoKakkoRT.TabIndex = 1798
        lnKikkoKakkoRT.TabStop = False
        '
        lnKikkoKakkoLT.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lnKikkoKakkoLT.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DiagonalUp
        lnKikkoKakkoLT.Location = New System.Drawing.Point(60, 48)
        lnKikkoKakkoLT.Name = "lnKikkoKakkoLT"
        lnKikkoKakkoLT.Size = New System.Drawing.Size(4, 4)
        lnKikkoKakkoLT.TabIndex = 1794
        lnKikkoKakkoLT.TabStop = False
        '
        lnKikkoKakkoL.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lnKikkoKakkoL.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        lnKikkoKakkoL.Location = New System.Drawing.Point(60, 50)
        lnKikkoKakkoL.Name = "lnKikkoKakkoL"
        lnKikkoKakkoL.Size = New System.Drawing.Size(1, 26)
        lnKikkoKakkoL.TabIndex = 1793
        lnKikkoKakkoL.TabStop = False
        '
        JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        JalnorexLine41.Location = New System.Drawing.Point(310, 43)
        JalnorexLine41.Name = "JalnorexLine41"
        JalnorexLine41.Size = New System.Drawing.Size(1, 41)
        JalnorexLine41.TabIndex = 65
        JalnorexLine41.TabStop = False
        '
        LineControlBase19.TextHAlignAsString = "Center"
        LineControlBase19.TextVAlignAsString = "Middle"
        lblKomokuBango20.Appearance = LineControlBase19
        lblKomokuBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKomokuBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKomokuBango20.Location = New System.Drawing.Point(312, 44)
        lblKomokuBango20.Name = "lblKomokuBango20"
        lblKomokuBango20.Size = New System.Drawing.Size(18, 39)
        lblKomokuBango20.TabIndex = 14
        lblKomokuBango20.Text = "⑳"
        '
        LineControlBase_3Sub3x1_42.TextHAlignAsString = "Center"
        LineControlBase_3Sub3x1_42.TextVAlignAsString = "Middle"
        lblFhyo5_2Kingaku20x2.Appearance = LineControlBase_3Sub3x1_42
        lblFhyo5_2Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo5_2Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Underline)
        lblFhyo5_2Kingaku20x2.Location = New System.Drawing.Point(61, 51)
        lblFhyo5_2Kingaku20x2.Name = "lblFhyo5_2Kingaku20x2"
        lblFhyo5_2Kingaku20x2.Size = New System.Drawing.Size(245, 14)
        lblFhyo5_2Kingaku20x2.TabIndex = 12
        lblFhyo5_2Kingaku20x2.Text = "⑭×90％＋⑮×80％＋⑯×70％＋⑰×60％＋⑱×50％＋⑲×40％"
        '
        lblInput3Sub3x1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblInput3Sub3x1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub3x1KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        lblInput3Sub3x1KbnAUnit1.Name = "lblInput3Sub3x1KbnAUnit1"
        lblInput3Sub3x1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        lblInput3Sub3x1KbnAUnit1.TabIndex = 1792
        lblInput3Sub3x1KbnAUnit1.Text = "円"
        '
    End Sub

End Class
