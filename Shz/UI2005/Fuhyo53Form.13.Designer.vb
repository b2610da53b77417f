Partial Public Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()

        Dim appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance316 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance317 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance318 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance319 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance320 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance321 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance322 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine47.TabIndex = 63
        Me.JalnorexLine47.TabStop = False
        '
        'lblSub3x2ZeiritsuC2
        '
        appearance313.TextHAlignAsString = "Center"
        appearance313.TextVAlignAsString = "Middle"
        Me.lblSub3x2ZeiritsuC2.Appearance = appearance313
        Me.lblSub3x2ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2ZeiritsuC2.Location = New System.Drawing.Point(607, 22)
        Me.lblSub3x2ZeiritsuC2.Name = "lblSub3x2ZeiritsuC2"
        Me.lblSub3x2ZeiritsuC2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x2ZeiritsuC2.TabIndex = 8
        Me.lblSub3x2ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub3x2ZeiritsuC1
        '
        appearance314.TextHAlignAsString = "Center"
        appearance314.TextVAlignAsString = "Bottom"
        Me.lblSub3x2ZeiritsuC1.Appearance = appearance314
        Me.lblSub3x2ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2ZeiritsuC1.Location = New System.Drawing.Point(607, 2)
        Me.lblSub3x2ZeiritsuC1.Name = "lblSub3x2ZeiritsuC1"
        Me.lblSub3x2ZeiritsuC1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x2ZeiritsuC1.TabIndex = 7
        Me.lblSub3x2ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub3x2ZeiritsuB2
        '
        appearance315.TextHAlignAsString = "Center"
        appearance315.TextVAlignAsString = "Middle"
        Me.lblSub3x2ZeiritsuB2.Appearance = appearance315
        Me.lblSub3x2ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2ZeiritsuB2.Location = New System.Drawing.Point(394, 22)
        Me.lblSub3x2ZeiritsuB2.Name = "lblSub3x2ZeiritsuB2"
        Me.lblSub3x2ZeiritsuB2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x2ZeiritsuB2.TabIndex = 6
        Me.lblSub3x2ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub3x2ZeiritsuB1
        '
        appearance316.TextHAlignAsString = "Center"
        appearance316.TextVAlignAsString = "Bottom"
        Me.lblSub3x2ZeiritsuB1.Appearance = appearance316
        Me.lblSub3x2ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2ZeiritsuB1.Location = New System.Drawing.Point(394, 2)
        Me.lblSub3x2ZeiritsuB1.Name = "lblSub3x2ZeiritsuB1"
        Me.lblSub3x2ZeiritsuB1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x2ZeiritsuB1.TabIndex = 5
        Me.lblSub3x2ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub3x2ZeiritsuA2
        '
        appearance317.TextHAlignAsString = "Center"
        appearance317.TextVAlignAsString = "Middle"
        Me.lblSub3x2ZeiritsuA2.Appearance = appearance317
        Me.lblSub3x2ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2ZeiritsuA2.Location = New System.Drawing.Point(179, 22)
        Me.lblSub3x2ZeiritsuA2.Name = "lblSub3x2ZeiritsuA2"
        Me.lblSub3x2ZeiritsuA2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x2ZeiritsuA2.TabIndex = 4
        Me.lblSub3x2ZeiritsuA2.Text = "Ａ"
        '
        'lblSub3x2ZeiritsuA1
        '
        appearance318.TextHAlignAsString = "Center"
        appearance318.TextVAlignAsString = "Bottom"
        Me.lblSub3x2ZeiritsuA1.Appearance = appearance318
        Me.lblSub3x2ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2ZeiritsuA1.Location = New System.Drawing.Point(179, 2)
        Me.lblSub3x2ZeiritsuA1.Name = "lblSub3x2ZeiritsuA1"
        Me.lblSub3x2ZeiritsuA1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub3x2ZeiritsuA1.TabIndex = 3
        Me.lblSub3x2ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(606, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine49.TabIndex = 54
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine50.TabIndex = 53
        Me.JalnorexLine50.TabStop = False
        '
        'lblSub3x2Komoku
        '
        appearance319.TextHAlignAsString = "Center"
        appearance319.TextVAlignAsString = "Middle"
        Me.lblSub3x2Komoku.Appearance = appearance319
        Me.lblSub3x2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2Komoku.JustifyFull = True
        Me.lblSub3x2Komoku.JustifyPaddingLeft = 20
        Me.lblSub3x2Komoku.JustifyPaddingRight = 20
        Me.lblSub3x2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblSub3x2Komoku.Name = "lblSub3x2Komoku"
        Me.lblSub3x2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblSub3x2Komoku.TabIndex = 0
        Me.lblSub3x2Komoku.Text = "項目"
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine51.TabIndex = 51
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine52.TabIndex = 52
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(2, 327)
        Me.JalnorexLine53.TabIndex = 2
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.LineWidth = 2
        Me.JalnorexLine54.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine54.TabIndex = 50
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine55.TabIndex = 1
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 331)
        Me.JalnorexLine56.TabIndex = 0
        Me.JalnorexLine56.TabStop = False
        '
        'lblFhyo5_3Kingaku14x2
        '
        appearance320.TextHAlignAsString = "Center"
        appearance320.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku14x2.Appearance = appearance320
        Me.lblFhyo5_3Kingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku14x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku14x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku14x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku14x2.Location = New System.Drawing.Point(25, 104)
        Me.lblFhyo5_3Kingaku14x2.Name = "lblFhyo5_3Kingaku14x2"
        Me.lblFhyo5_3Kingaku14x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku14x2.TabIndex = 16
        Me.lblFhyo5_3Kingaku14x2.Text = "（卸売業）"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(24, 84)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 245)
        Me.JalnorexLine57.TabIndex = 65
        Me.JalnorexLine57.TabStop = False
        '
        'txtFhyo5_3Kingaku13A
        '
        Me.txtFhyo5_3Kingaku13A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku13A.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtFhyo5_3Kingaku13A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku13A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku13A.Location = New System.Drawing.Point(209, 51)
        Me.txtFhyo5_3Kingaku13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku13A.Name = "txtFhyo5_3Kingaku13A"
        Me.txtFhyo5_3Kingaku13A.ReadOnly = True
        Me.txtFhyo5_3Kingaku13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ValueIncrement, GrapeCity.Win.Input.KeyActions.ValueDecrement, GrapeCity.Win.Input.KeyActions.ValueMultiply, GrapeCity.Win.Input.KeyActions.ValueDivide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFhyo5_3Kingaku13A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku13A.TabIndex = 64
        Me.txtFhyo5_3Kingaku13A.TabStop = False
        Me.txtFhyo5_3Kingaku13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku13A.Value = Nothing
        '
        'txtFhyo5_3Kingaku13B
        '
        Me.txtFhyo5_3Kingaku13B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku13B.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtFhyo5_3Kingaku13B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku13B.Location = New System.Drawing.Point(421, 51)
        Me.txtFhyo5_3Kingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku13B.Name = "txtFhyo5_3Kingaku13B"
        Me.txtFhyo5_3Kingaku13B.ReadOnly = True
        Me.txtFhyo5_3Kingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ValueIncrement, GrapeCity.Win.Input.KeyActions.ValueDecrement, GrapeCity.Win.Input.KeyActions.ValueMultiply, GrapeCity.Win.Input.KeyActions.ValueDivide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFhyo5_3Kingaku13B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku13B.TabIndex = 65
        Me.txtFhyo5_3Kingaku13B.TabStop = False
        Me.txtFhyo5_3Kingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku13B.Value = Nothing
        '
        'lblSub3x2Title
        '
        Me.lblSub3x2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2Title.Location = New System.Drawing.Point(8, 934)
        Me.lblSub3x2Title.Name = "lblSub3x2Title"
        Me.lblSub3x2Title.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x2Title.TabIndex = 6
        Me.lblSub3x2Title.Text = "(2) (1)の事業区分別の課税売上高に係る消費税額の明細"
        '
        'pnlSub3x1
        '
        Me.pnlSub3x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku12CWariai)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku12C)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku12B)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku12A)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku12No)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku12x2)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku12x1)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine109)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1Yen3)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1Yen2)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1Yen1)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuC5)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku11B)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku11A)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku10B)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku10A)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku9B)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku9A)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku11CWariai)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku10CWariai)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku9CWariai)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku8CWariai)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuC3)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku7CWariai)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine40)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku11x1)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku11x2)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku11No)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku10x1)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku10x2)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku10No)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku11C)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine39)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku6B)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku6A)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku10C)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine37)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku8B)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku7A)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku7B)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku8A)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku9x1)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku9x2)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku9C)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku8C)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku7C)
        Me.pnlSub3x1.Controls.Add(Me.txtFhyo5_3Kingaku6C)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku9No)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku8No)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku8x2)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku8x1)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku7No)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku7x1)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine14)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine15)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku6)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku6No)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine17)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine27)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuC2)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuC1)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuB2)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuB1)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuA2)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuA1)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine28)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine29)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1Komoku)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine31)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine32)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine33)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine34)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine35)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine36)
        Me.pnlSub3x1.Controls.Add(Me.lblFhyo5_3Kingaku7x2)
        Me.pnlSub3x1.Controls.Add(Me.JalnorexLine38)
        Me.pnlSub3x1.Controls.Add(Me.lblSub3x1ZeiritsuC4)
        Me.pnlSub3x1.Location = New System.Drawing.Point(0, 583)
        Me.pnlSub3x1.Name = "pnlSub3x1"
        Me.pnlSub3x1.Size = New System.Drawing.Size(823, 331)
        Me.pnlSub3x1.TabIndex = 4
        '
        'txtFhyo5_3Kingaku12CWariai
        '
        Me.txtFhyo5_3Kingaku12CWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku12CWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku12CWariai.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtFhyo5_3Kingaku12CWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku12CWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12CWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku12CWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku12CWariai.Location = New System.Drawing.Point(769, 297)
        Me.txtFhyo5_3Kingaku12CWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_3Kingaku12CWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku12CWariai.Name = "txtFhyo5_3Kingaku12CWariai"
        Me.txtFhyo5_3Kingaku12CWariai.ReadOnly = True
        Me.txtFhyo5_3Kingaku12CWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ValueIncrement, GrapeCity.Win.Input.KeyActions.ValueDecrement, GrapeCity.Win.Input.KeyActions.ValueMultiply, GrapeCity.Win.Input.KeyActions.ValueDivide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFhyo5_3Kingaku12CWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_3Kingaku12CWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12CWariai.TabIndex = 62
        Me.txtFhyo5_3Kingaku12CWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku12CWariai.Value = Nothing
        '
        'txtFhyo5_3Kingaku12C
        '
        Me.txtFhyo5_3Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtFhyo5_3Kingaku12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku12C.Location = New System.Drawing.Point(616, 297)
        Me.txtFhyo5_3Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku12C.Name = "txtFhyo5_3Kingaku12C"
        Me.txtFhyo5_3Kingaku12C.ReadOnly = True
        Me.txtFhyo5_3Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ValueIncrement, GrapeCity.Win.Input.KeyActions.ValueDecrement, GrapeCity.Win.Input.KeyActions.ValueMultiply, GrapeCity.Win.Input.KeyActions.ValueDivide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFhyo5_3Kingaku12C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12C.TabIndex = 61
        Me.txtFhyo5_3Kingaku12C.TabStop = False
        Me.txtFhyo5_3Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku12C.Value = Nothing
        '
        'txtFhyo5_3Kingaku12B
        '
        Me.txtFhyo5_3Kingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku12B.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtFhyo5_3Kingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku12B.Location = New System.Drawing.Point(430, 297)
        Me.txtFhyo5_3Kingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku12B.Name = "txtFhyo5_3Kingaku12B"
        Me.txtFhyo5_3Kingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ValueIncrement, GrapeCity.Win.Input.KeyActions.ValueDecrement, GrapeCity.Win.Input.KeyActions.ValueMultiply, GrapeCity.Win.Input.KeyActions.ValueDivide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFhyo5_3Kingaku12B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12B.TabIndex = 60
        Me.txtFhyo5_3Kingaku12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku12B.Value = Nothing
        '
        'txtFhyo5_3Kingaku12A
        '
        Me.txtFhyo5_3Kingaku12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku12A.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrValue
        Me.txtFhyo5_3Kingaku12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku12A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku12A.Location = New System.Drawing.Point(209, 297)
        Me.txtFhyo5_3Kingaku12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku12A.Name = "txtFhyo5_3Kingaku12A"
        Me.txtFhyo5_3Kingaku12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ValueIncrement, GrapeCity.Win.Input.KeyActions.ValueDecrement, GrapeCity.Win.Input.KeyActions.ValueMultiply, GrapeCity.Win.Input.KeyActions.ValueDivide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFhyo5_3Kingaku12A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku12A.TabIndex = 59
        Me.txtFhyo5_3Kingaku12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku12A.Value = Nothing
        '
        'lblFhyo5_3Kingaku12No
        '
        appearance321.TextHAlignAsString = "Center"
        appearance321.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku12No.Appearance = appearance321
        Me.lblFhyo5_3Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku12No.Location = New System.Drawing.Point(158, 289)
        Me.lblFhyo5_3Kingaku12No.Name = "lblFhyo5_3Kingaku12No"
        Me.lblFhyo5_3Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku12No.TabIndex = 1788
        Me.lblFhyo5_3Kingaku12No.Text = "⑫"
        '
        'lblFhyo5_3Kingaku12x2
        '
        appearance322.TextHAlignAsString = "Center"
        appearance322.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku12x2.Appearance = appearance322
        Me.lblFhyo5_3Kingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku12x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku12x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku12x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku12x2.Location = New System.Drawing.Point(25, 307)
    End Sub

End Class
