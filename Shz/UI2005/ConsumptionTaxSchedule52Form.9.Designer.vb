Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_2Kingaku22B
        '
        Me.txtFhyo5_2Kingaku22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22B.Name = "txtFhyo5_2Kingaku22B"
        Me.txtFhyo5_2Kingaku22B.ReadOnly = True
        Me.txtFhyo5_2Kingaku22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku22B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22B.TabIndex = 96
        Me.txtFhyo5_2Kingaku22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku22B.Value = Nothing
        '
        'txtFhyo5_2Kingaku22A
        '
        Me.txtFhyo5_2Kingaku22A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_2Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22A.Location = New System.Drawing.Point(333, 56)
        Me.txtFhyo5_2Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22A.Name = "txtFhyo5_2Kingaku22A"
        Me.txtFhyo5_2Kingaku22A.ReadOnly = True
        Me.txtFhyo5_2Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku22A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22A.TabIndex = 95
        Me.txtFhyo5_2Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku22A.Value = Nothing
        '
        'txtFhyo5_2Kingaku22D
        '
        Me.txtFhyo5_2Kingaku22D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku22D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22D.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_2Kingaku22D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku22D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22D.Location = New System.Drawing.Point(762, 56)
        Me.txtFhyo5_2Kingaku22D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22D.Name = "txtFhyo5_2Kingaku22D"
        Me.txtFhyo5_2Kingaku22D.ReadOnly = True
        Me.txtFhyo5_2Kingaku22D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku22D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22D.TabIndex = 98
        Me.txtFhyo5_2Kingaku22D.TabStop = False
        Me.txtFhyo5_2Kingaku22D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku22D.Value = Nothing
        '
        'lblKomokuBango22
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKomokuBango22.Appearance = appearance1
        Me.lblKomokuBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango22.Location = New System.Drawing.Point(312, 43)
        Me.lblKomokuBango22.Name = "lblKomokuBango22"
        Me.lblKomokuBango22.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango22.TabIndex = 15
        Me.lblKomokuBango22.Text = "22"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine78.Location = New System.Drawing.Point(310, 42)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1, 615)
        Me.JalnorexLine78.TabIndex = 687
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine79.Location = New System.Drawing.Point(759, 0)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine79.TabIndex = 9
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine80.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine80.TabIndex = 5
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine81.Location = New System.Drawing.Point(473, 0)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine81.TabIndex = 3
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine82.Location = New System.Drawing.Point(330, 0)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine82.TabIndex = 1
        Me.JalnorexLine82.TabStop = False
        '
        'lblFhyo5_2Kingaku22x2
        '
        Me.lblFhyo5_2Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x2.Location = New System.Drawing.Point(2, 64)
        Me.lblFhyo5_2Kingaku22x2.Name = "lblFhyo5_2Kingaku22x2"
        Me.lblFhyo5_2Kingaku22x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku22x2.TabIndex = 11
        Me.lblFhyo5_2Kingaku22x2.Text = "(⑦D+⑧D)/⑥D ≧75%"
        '
        'lblInput3Sub3x3x2KbnD2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnD2.Appearance = appearance2
        Me.lblInput3Sub3x3x2KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnD2.Location = New System.Drawing.Point(762, 22)
        Me.lblInput3Sub3x3x2KbnD2.Name = "lblInput3Sub3x3x2KbnD2"
        Me.lblInput3Sub3x3x2KbnD2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnD2.TabIndex = 8
        Me.lblInput3Sub3x3x2KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x2KbnD1
        '
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnD1.Appearance = appearance101
        Me.lblInput3Sub3x3x2KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnD1.Location = New System.Drawing.Point(762, 2)
        Me.lblInput3Sub3x3x2KbnD1.Name = "lblInput3Sub3x3x2KbnD1"
        Me.lblInput3Sub3x3x2KbnD1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnD1.TabIndex = 7
        Me.lblInput3Sub3x3x2KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub3x3x2KbnC2
        '
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnC2.Appearance = appearance102
        Me.lblInput3Sub3x3x2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnC2.Location = New System.Drawing.Point(619, 22)
        Me.lblInput3Sub3x3x2KbnC2.Name = "lblInput3Sub3x3x2KbnC2"
        Me.lblInput3Sub3x3x2KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x2KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x2KbnC1
        '
        appearance103.TextHAlignAsString = "Center"
        appearance103.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnC1.Appearance = appearance103
        Me.lblInput3Sub3x3x2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnC1.Location = New System.Drawing.Point(619, 2)
        Me.lblInput3Sub3x3x2KbnC1.Name = "lblInput3Sub3x3x2KbnC1"
        Me.lblInput3Sub3x3x2KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnC1.TabIndex = 65
        Me.lblInput3Sub3x3x2KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x2KbnB2
        '
        appearance104.TextHAlignAsString = "Center"
        appearance104.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnB2.Appearance = appearance104
        Me.lblInput3Sub3x3x2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnB2.Location = New System.Drawing.Point(476, 22)
        Me.lblInput3Sub3x3x2KbnB2.Name = "lblInput3Sub3x3x2KbnB2"
        Me.lblInput3Sub3x3x2KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x2KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x2KbnB1
        '
        appearance114.TextHAlignAsString = "Center"
        appearance114.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnB1.Appearance = appearance114
        Me.lblInput3Sub3x3x2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnB1.Location = New System.Drawing.Point(476, 2)
        Me.lblInput3Sub3x3x2KbnB1.Name = "lblInput3Sub3x3x2KbnB1"
        Me.lblInput3Sub3x3x2KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnB1.TabIndex = 63
        Me.lblInput3Sub3x3x2KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x3x2KbnA2
        '
        appearance116.TextHAlignAsString = "Center"
        appearance116.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnA2.Appearance = appearance116
        Me.lblInput3Sub3x3x2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnA2.Location = New System.Drawing.Point(333, 22)
        Me.lblInput3Sub3x3x2KbnA2.Name = "lblInput3Sub3x3x2KbnA2"
        Me.lblInput3Sub3x3x2KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x2KbnA2.Text = "Ａ"
        '
        'lblInput3Sub3x3x2KbnA1
        '
        appearance117.TextHAlignAsString = "Center"
        appearance117.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnA1.Appearance = appearance117
        Me.lblInput3Sub3x3x2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnA1.Location = New System.Drawing.Point(333, 2)
        Me.lblInput3Sub3x3x2KbnA1.Name = "lblInput3Sub3x3x2KbnA1"
        Me.lblInput3Sub3x3x2KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnA1.TabIndex = 58
        Me.lblInput3Sub3x3x2KbnA1.Text = "税率３％適用分"
        '
        'lblInput3Sub3x3x2Keisanshiki
        '
        appearance118.TextHAlignAsString = "Center"
        appearance118.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2Keisanshiki.Appearance = appearance118
        Me.lblInput3Sub3x3x2Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x2Keisanshiki.Name = "lblInput3Sub3x3x2Keisanshiki"
        Me.lblInput3Sub3x3x2Keisanshiki.Size = New System.Drawing.Size(328, 40)
        Me.lblInput3Sub3x3x2Keisanshiki.TabIndex = 0
        Me.lblInput3Sub3x3x2Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine77.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine77.TabIndex = 59
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine89.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(901, 2)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(2, 655)
        Me.JalnorexLine89.TabIndex = 3
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine90.LineWidth = 2
        Me.JalnorexLine90.Location = New System.Drawing.Point(2, 657)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine90.TabIndex = 2
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine91.LineWidth = 2
        Me.JalnorexLine91.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine91.TabIndex = 1
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine92.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.Medium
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
        Me.lblFhyo5_2Kingaku22x4.Location = New System.Drawing.Point(162, 48)
        Me.lblFhyo5_2Kingaku22x4.Name = "lblFhyo5_2Kingaku22x4"
        Me.lblFhyo5_2Kingaku22x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku22x4.TabIndex = 12
        Me.lblFhyo5_2Kingaku22x4.Text = "⑭×90%＋(⑬－⑭)×80%"
        '
        'lblFhyo5_2Kingaku22x5
        '
        appearance119.TextHAlignAsString = "Center"
        Me.lblFhyo5_2Kingaku22x5.Appearance = appearance119
        Me.lblFhyo5_2Kingaku22x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku22x5.Location = New System.Drawing.Point(160, 67)
        Me.lblFhyo5_2Kingaku22x5.Name = "lblFhyo5_2Kingaku22x5"
        Me.lblFhyo5_2Kingaku22x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku22x5.TabIndex = 14
        Me.lblFhyo5_2Kingaku22x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku22x3
        '
        Me.lblFhyo5_2Kingaku22x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x3.Location = New System.Drawing.Point(135, 60)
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
        Me.lblFhyo5_2Kingaku22x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku22x1.TabIndex = 10
        Me.lblFhyo5_2Kingaku22x1.Text = "第一種及び第二種事業"
        '
        'lblInput3Sub3x2x2SubTitle
        '
        Me.lblInput3Sub3x2x2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x2SubTitle.Location = New System.Drawing.Point(32, 1559)
        Me.lblInput3Sub3x2x2SubTitle.Name = "lblInput3Sub3x2x2SubTitle"
        Me.lblInput3Sub3x2x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x2SubTitle.TabIndex = 8
        Me.lblInput3Sub3x2x2SubTitle.Text = "（ロ）２種類の事業で75％以上"
        '
        'lblInput3Sub3x2x1SubTitle
        '
        Me.lblInput3Sub3x2x1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x1SubTitle.Location = New System.Drawing.Point(32, 1439)
        Me.lblInput3Sub3x2x1SubTitle.Name = "lblInput3Sub3x2x1SubTitle"
        Me.lblInput3Sub3x2x1SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x1SubTitle.TabIndex = 9
        Me.lblInput3Sub3x2x1SubTitle.Text = "（イ）１種類の事業で75％以上"
        '
        'lblInput3Sub3x2SubTitle
        '
        Me.lblInput3Sub3x2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2SubTitle.Location = New System.Drawing.Point(20, 1423)
        Me.lblInput3Sub3x2SubTitle.Name = "lblInput3Sub3x2SubTitle"
        Me.lblInput3Sub3x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2SubTitle.TabIndex = 8
        Me.lblInput3Sub3x2SubTitle.Text = "ロ 特例計算を適用する場合"
        '
        'pnlInput3Sub3x2x1
        '
        Me.pnlInput3Sub3x2x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku21x2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku21x1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblKomokuBango21MaruKigo)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnAUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnBUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnCUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnDUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21C)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21B)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21A)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku21D)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblKomokuBango21)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnD2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnD1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnC2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnC1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnB2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnB1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnA2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnA1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1Keisanshiki)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine71)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine72)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine73)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine74)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine75)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine76)
        Me.pnlInput3Sub3x2x1.Location = New System.Drawing.Point(1, 1455)
        Me.pnlInput3Sub3x2x1.Name = "pnlInput3Sub3x2x1"
        Me.pnlInput3Sub3x2x1.Size = New System.Drawing.Size(903, 86)
        Me.pnlInput3Sub3x2x1.TabIndex = 7
        '
        'lblFhyo5_2Kingaku21x2
        '
        Me.lblFhyo5_2Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblFhyo5_2Kingaku21x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku21x2.JustifyPaddingLeft = 10
        Me.lblFhyo5_2Kingaku21x2.JustifyPaddingRight = 10
        Me.lblFhyo5_2Kingaku21x2.Location = New System.Drawing.Point(2, 64)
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
        Me.lblFhyo5_2Kingaku21x1.Location = New System.Drawing.Point(2, 50)
        Me.lblFhyo5_2Kingaku21x1.Name = "lblFhyo5_2Kingaku21x1"
        Me.lblFhyo5_2Kingaku21x1.Size = New System.Drawing.Size(308, 14)
        Me.lblFhyo5_2Kingaku21x1.TabIndex = 9
        Me.lblFhyo5_2Kingaku21x1.Text = "（⑦D/⑥D･⑧D/⑥D･⑨D/⑥D･⑩D/⑥D･⑪D/⑥D･⑫D/⑥D）≧75％"
        '
        'lblKomokuBango21MaruKigo
        '
        Me.lblKomokuBango21MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango21MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango21MaruKigo.IsEllipse = True
        Me.lblKomokuBango21MaruKigo.Location = New System.Drawing.Point(313, 56)
        Me.lblKomokuBango21MaruKigo.Name = "lblKomokuBango21MaruKigo"
        Me.lblKomokuBango21MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango21MaruKigo.TabIndex = 1798
        Me.lblKomokuBango21MaruKigo.TabStop = False
        Me.lblKomokuBango21MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblInput3Sub3x3x1KbnAUnit1
        '
        Me.lblInput3Sub3x3x1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        Me.lblInput3Sub3x3x1KbnAUnit1.Name = "lblInput3Sub3x3x1KbnAUnit1"
        Me.lblInput3Sub3x3x1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnAUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x1KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnBUnit1
        '
        Me.lblInput3Sub3x3x1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x3x1KbnBUnit1.Name = "lblInput3Sub3x3x1KbnBUnit1"
        Me.lblInput3Sub3x3x1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnBUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnCUnit1
        '
        Me.lblInput3Sub3x3x1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x3x1KbnCUnit1.Name = "lblInput3Sub3x3x1KbnCUnit1"
        Me.lblInput3Sub3x3x1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnCUnit1.TabIndex = 1794
        Me.lblInput3Sub3x3x1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnDUnit1
        '
        Me.lblInput3Sub3x3x1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnDUnit1.Location = New System.Drawing.Point(887, 45)
        Me.lblInput3Sub3x3x1KbnDUnit1.Name = "lblInput3Sub3x3x1KbnDUnit1"
        Me.lblInput3Sub3x3x1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnDUnit1.TabIndex = 1793
        Me.lblInput3Sub3x3x1KbnDUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku21C
        '
        Me.txtFhyo5_2Kingaku21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21C.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo5_2Kingaku21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21C.Location = New System.Drawing.Point(619, 57)
        Me.txtFhyo5_2Kingaku21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21C.Name = "txtFhyo5_2Kingaku21C"
        Me.txtFhyo5_2Kingaku21C.ReadOnly = True
        Me.txtFhyo5_2Kingaku21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
