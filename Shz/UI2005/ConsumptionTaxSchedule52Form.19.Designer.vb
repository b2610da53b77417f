Partial Class frmShz6ShuFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku5B
        '
        Me.txtFhyo5_2Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5B.Name = "txtFhyo5_2Kingaku5B"
        Me.txtFhyo5_2Kingaku5B.ReadOnly = True
        Me.txtFhyo5_2Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5B.TabIndex = 22
        Me.txtFhyo5_2Kingaku5B.TabStop = False
        Me.txtFhyo5_2Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5B.Value = Nothing
        '
        'txtFhyo5_2Kingaku5A
        '
        Me.txtFhyo5_2Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndDefault
        Me.txtFhyo5_2Kingaku5A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5A.Location = New System.Drawing.Point(181, 56)
        Me.txtFhyo5_2Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5A.Name = "txtFhyo5_2Kingaku5A"
        Me.txtFhyo5_2Kingaku5A.ReadOnly = True
        Me.txtFhyo5_2Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5A.TabIndex = 21
        Me.txtFhyo5_2Kingaku5A.TabStop = False
        Me.txtFhyo5_2Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5A.Value = Nothing
        '
        'txtFhyo5_2Kingaku5D
        '
        Me.txtFhyo5_2Kingaku5D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5D.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndDefault
        Me.txtFhyo5_2Kingaku5D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5D.Location = New System.Drawing.Point(664, 56)
        Me.txtFhyo5_2Kingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5D.Name = "txtFhyo5_2Kingaku5D"
        Me.txtFhyo5_2Kingaku5D.ReadOnly = True
        Me.txtFhyo5_2Kingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku5D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5D.TabIndex = 24
        Me.txtFhyo5_2Kingaku5D.TabStop = False
        Me.txtFhyo5_2Kingaku5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku5D.Value = Nothing
        '
        'lblKomokuBango5
        '
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Middle"
        Me.lblKomokuBango5.Appearance = Appearance124
        Me.lblKomokuBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango5.Location = New System.Drawing.Point(158, 43)
        Me.lblKomokuBango5.Name = "lblKomokuBango5"
        Me.lblKomokuBango5.Size = New System.Drawing.Size(20, 39)
        Me.lblKomokuBango5.TabIndex = 12
        Me.lblKomokuBango5.Text = "⑤"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine16.TabIndex = 65
        Me.JalnorexLine16.TabStop = False
        '
        'lblInput2KbnD2
        '
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblInput2KbnD2.Appearance = Appearance120
        Me.lblInput2KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnD2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput2KbnD2.Name = "lblInput2KbnD2"
        Me.lblInput2KbnD2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnD2.TabIndex = 8
        Me.lblInput2KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput2KbnD1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnD1.Appearance = Appearance1
        Me.lblInput2KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnD1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput2KbnD1.Name = "lblInput2KbnD1"
        Me.lblInput2KbnD1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnD1.TabIndex = 7
        Me.lblInput2KbnD1.Text = "合計 Ｄ"
        '
        'lblInput2KbnC2
        '
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Middle"
        Me.lblInput2KbnC2.Appearance = Appearance121
        Me.lblInput2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnC2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput2KbnC2.Name = "lblInput2KbnC2"
        Me.lblInput2KbnC2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnC2.TabIndex = 6
        Me.lblInput2KbnC2.Text = "Ｃ"
        '
        'lblInput2KbnC1
        '
        Appearance127.TextHAlignAsString = "Center"
        Appearance127.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnC1.Appearance = Appearance127
        Me.lblInput2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput2KbnC1.Name = "lblInput2KbnC1"
        Me.lblInput2KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnC1.TabIndex = 5
        Me.lblInput2KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput2KbnB2
        '
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblInput2KbnB2.Appearance = Appearance122
        Me.lblInput2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput2KbnB2.Name = "lblInput2KbnB2"
        Me.lblInput2KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnB2.TabIndex = 4
        Me.lblInput2KbnB2.Text = "Ｂ"
        '
        'lblInput2KbnB1
        '
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnB1.Appearance = Appearance126
        Me.lblInput2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput2KbnB1.Name = "lblInput2KbnB1"
        Me.lblInput2KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnB1.TabIndex = 3
        Me.lblInput2KbnB1.Text = "税率４％適用分"
        '
        'lblInput2KbnA2
        '
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblInput2KbnA2.Appearance = Appearance123
        Me.lblInput2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput2KbnA2.Name = "lblInput2KbnA2"
        Me.lblInput2KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnA2.TabIndex = 2
        Me.lblInput2KbnA2.Text = "Ａ"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine18.TabIndex = 55
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine19.TabIndex = 54
        Me.JalnorexLine19.TabStop = False
        '
        'lblInput2KbnA1
        '
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnA1.Appearance = Appearance125
        Me.lblInput2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput2KbnA1.Name = "lblInput2KbnA1"
        Me.lblInput2KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnA1.TabIndex = 1
        Me.lblInput2KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine20.TabIndex = 53
        Me.JalnorexLine20.TabStop = False
        '
        'lblInput2Komoku
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblInput2Komoku.Appearance = Appearance119
        Me.lblInput2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Komoku.JustifyFull = True
        Me.lblInput2Komoku.JustifyPaddingLeft = 20
        Me.lblInput2Komoku.JustifyPaddingRight = 20
        Me.lblInput2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput2Komoku.Name = "lblInput2Komoku"
        Me.lblInput2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput2Komoku.TabIndex = 0
        Me.lblInput2Komoku.Text = "項目"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine21.TabIndex = 51
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine22.TabIndex = 9
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine23.TabIndex = 3
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 82)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine24.TabIndex = 17
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine25.TabIndex = 1
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 84)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'lblInput2Title
        '
        Me.lblInput2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Title.Location = New System.Drawing.Point(2, 358)
        Me.lblInput2Title.Name = "lblInput2Title"
        Me.lblInput2Title.Size = New System.Drawing.Size(696, 16)
        Me.lblInput2Title.TabIndex = 3
        Me.lblInput2Title.Text = "Ⅱ １種類の事業の専業者の場合の控除対象仕入税額"
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.txtFhyo4Kingaku1C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4Kingaku1B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4Kingaku1D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4Kingaku1A)
        Me.pnlInput1.Controls.Add(Me.lblDescription2)
        Me.pnlInput1.Controls.Add(Me.lblDescription1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4Kingaku1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine108)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnDUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnCUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnBUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnAUnit1)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2A)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku4x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku4x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku1x2)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1D)
        Me.pnlInput1.Controls.Add(Me.lblKomokuBango4)
        Me.pnlInput1.Controls.Add(Me.lblKomokuBango3)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku3x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku3x1)
        Me.pnlInput1.Controls.Add(Me.lblKomokuBango2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku2x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku1x1)
        Me.pnlInput1.Controls.Add(Me.lblKomokuBango1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnD2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnD1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnC2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnC1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnB2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnB1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnA2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnA1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput1.Controls.Add(Me.lblInput1Komoku)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku2x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku4x3)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 24)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(823, 312)
        Me.pnlInput1.TabIndex = 2
        '
        'txtFhyo4Kingaku1C
        '
        Me.txtFhyo4Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndDefault
        Me.txtFhyo4Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4Kingaku1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1C.Location = New System.Drawing.Point(503, 101)
        Me.txtFhyo4Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku1C.Name = "txtFhyo4Kingaku1C"
        Me.txtFhyo4Kingaku1C.ReadOnly = True
        Me.txtFhyo4Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4Kingaku1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1C.TabIndex = 2
        Me.txtFhyo4Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku1C.Value = Nothing
        '
        'txtFhyo4Kingaku1B
        '
        Me.txtFhyo4Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndDefault
        Me.txtFhyo4Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4Kingaku1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1B.Location = New System.Drawing.Point(342, 101)
        Me.txtFhyo4Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku1B.Name = "txtFhyo4Kingaku1B"
        Me.txtFhyo4Kingaku1B.ReadOnly = True
        Me.txtFhyo4Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4Kingaku1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1B.TabIndex = 1
        Me.txtFhyo4Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku1B.Value = Nothing
        '
        'txtFhyo5_2Kingaku1C
        '
        Me.txtFhyo5_2Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndDefault
        Me.txtFhyo5_2Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1C.Location = New System.Drawing.Point(503, 136)
        Me.txtFhyo5_2Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku1C.Name = "txtFhyo5_2Kingaku1C"
        Me.txtFhyo5_2Kingaku1C.ReadOnly = True
        Me.txtFhyo5_2Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1C.TabIndex = 6
        Me.txtFhyo5_2Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku1C.Value = Nothing
        '
        'txtFhyo5_2Kingaku1B
        '
        Me.txtFhyo5_2Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndDefault
        Me.txtFhyo5_2Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1B.Location = New System.Drawing.Point(342, 136)
        Me.txtFhyo5_2Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku1B.Name = "txtFhyo5_2Kingaku1B"
        Me.txtFhyo5_2Kingaku1B.ReadOnly = True
    End Sub

End Class
