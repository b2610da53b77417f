Partial Class frmShzVR030Fuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo2_1Kingaku12F
        '
        Me.txtFhyo2_1Kingaku12F.TabIndex = 24
        Me.txtFhyo2_1Kingaku12F.TabStop = False
        Me.txtFhyo2_1Kingaku12F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku12F.Value = Nothing
        '
        'txtFhyo2_1Kingaku11F
        '
        Me.txtFhyo2_1Kingaku11F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku11F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_1Kingaku11F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku11F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku11F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11F.Location = New System.Drawing.Point(432, 461)
        Me.txtFhyo2_1Kingaku11F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku11F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku11F.Name = "txtFhyo2_1Kingaku11F"
        Me.txtFhyo2_1Kingaku11F.ReadOnly = True
        Me.txtFhyo2_1Kingaku11F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.BackwardTab})
        Me.txtFhyo2_1Kingaku11F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku11F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinIncrementSize.Medium, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11F.TabIndex = 21
        Me.txtFhyo2_1Kingaku11F.TabStop = False
        Me.txtFhyo2_1Kingaku11F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku11F.Value = Nothing
        '
        'txtFhyo2_1Kingaku12E
        '
        Me.txtFhyo2_1Kingaku12E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku12E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_1Kingaku12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku12E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12E.Location = New System.Drawing.Point(289, 502)
        Me.txtFhyo2_1Kingaku12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku12E.Name = "txtFhyo2_1Kingaku12E"
        Me.txtFhyo2_1Kingaku12E.ReadOnly = True
        Me.txtFhyo2_1Kingaku12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.BackwardTab})
        Me.txtFhyo2_1Kingaku12E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku12E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinIncrementSize.Medium, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12E.TabIndex = 23
        Me.txtFhyo2_1Kingaku12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku12E.Value = Nothing
        '
        'txtFhyo2_1Kingaku11E
        '
        Me.txtFhyo2_1Kingaku11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_1Kingaku11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku11E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku11E.Location = New System.Drawing.Point(289, 461)
        Me.txtFhyo2_1Kingaku11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku11E.Name = "txtFhyo2_1Kingaku11E"
        Me.txtFhyo2_1Kingaku11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.BackwardTab})
        Me.txtFhyo2_1Kingaku11E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku11E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinIncrementSize.Medium, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11E.TabIndex = 20
        Me.txtFhyo2_1Kingaku11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku11E.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine69.Location = New System.Drawing.Point(0, 1067)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine69.TabIndex = 898
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine68.Location = New System.Drawing.Point(0, 1026)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine68.TabIndex = 897
        Me.JalnorexLine68.TabStop = False
        '
        'lblZeiritsuX2
        '
        Appearance194.TextHAlignAsString = "Center"
        Appearance194.TextVAlignAsString = "Top"
        Me.lblZeiritsuX2.Appearance = Appearance194
        Me.lblZeiritsuX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuX2.JustifyPaddingLeft = 30
        Me.lblZeiritsuX2.JustifyPaddingRight = 30
        Me.lblZeiritsuX2.Location = New System.Drawing.Point(1, 21)
        Me.lblZeiritsuX2.Name = "lblZeiritsuX2"
        Me.lblZeiritsuX2.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuX2.TabIndex = 674
        Me.lblZeiritsuX2.Text = "Ｘ"
        '
        'lblZeiritsuD2
        '
        Appearance195.TextHAlignAsString = "Center"
        Appearance195.TextVAlignAsString = "Top"
        Me.lblZeiritsuD2.Appearance = Appearance195
        Me.lblZeiritsuD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuD2.JustifyPaddingLeft = 30
        Me.lblZeiritsuD2.JustifyPaddingRight = 30
        Me.lblZeiritsuD2.Location = New System.Drawing.Point(144, 21)
        Me.lblZeiritsuD2.Name = "lblZeiritsuD2"
        Me.lblZeiritsuD2.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuD2.TabIndex = 677
        Me.lblZeiritsuD2.Text = "Ｄ"
        '
        'txtFhyo2_1Kingaku1F
        '
        Me.txtFhyo2_1Kingaku1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku1F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_1Kingaku1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1F.Location = New System.Drawing.Point(432, 57)
        Me.txtFhyo2_1Kingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku1F.Name = "txtFhyo2_1Kingaku1F"
        Me.txtFhyo2_1Kingaku1F.ReadOnly = True
        Me.txtFhyo2_1Kingaku1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.BackwardTab})
        Me.txtFhyo2_1Kingaku1F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku1F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinIncrementSize.Medium, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1F.TabIndex = 3
        Me.txtFhyo2_1Kingaku1F.TabStop = False
        Me.txtFhyo2_1Kingaku1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku1F.Value = Nothing
        '
        'lblYen4
        '
        Appearance196.TextHAlignAsString = "Center"
        Appearance196.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance196
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(555, 43)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 896
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        Appearance197.TextHAlignAsString = "Center"
        Appearance197.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance197
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(412, 43)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 895
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance198.TextHAlignAsString = "Center"
        Appearance198.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance198
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(269, 43)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 894
        Me.lblYen2.Text = "円"
        '
        'txtKazeiUriageRate
        '
        Me.txtKazeiUriageRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriageRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.Location = New System.Drawing.Point(452, 335)
        Me.txtKazeiUriageRate.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtKazeiUriageRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.Name = "txtKazeiUriageRate"
        Me.txtKazeiUriageRate.ReadOnly = True
        Me.txtKazeiUriageRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.BackwardTab})
        Me.txtKazeiUriageRate.Size = New System.Drawing.Size(50, 20)
        Me.txtKazeiUriageRate.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinIncrementSize.Medium, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.TabIndex = 10
        Me.txtKazeiUriageRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageRate.Value = Nothing
        '
        'lblKazeiUriageRate3
        '
        Appearance199.TextHAlignAsString = "Center"
        Appearance199.TextVAlignAsString = "Bottom"
        Me.lblKazeiUriageRate3.Appearance = Appearance199
        Me.lblKazeiUriageRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate3.JustifyPaddingLeft = 30
        Me.lblKazeiUriageRate3.JustifyPaddingRight = 30
        Me.lblKazeiUriageRate3.Location = New System.Drawing.Point(430, 332)
        Me.lblKazeiUriageRate3.Name = "lblKazeiUriageRate3"
        Me.lblKazeiUriageRate3.Size = New System.Drawing.Size(142, 21)
        Me.lblKazeiUriageRate3.TabIndex = 759
        Me.lblKazeiUriageRate3.Text = "〔        %〕※端数"
        '
        'lblKazeiUriageRate4
        '
        Appearance200.TextHAlignAsString = "Right"
        Appearance200.TextVAlignAsString = "Top"
        Me.lblKazeiUriageRate4.Appearance = Appearance200
        Me.lblKazeiUriageRate4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate4.JustifyPaddingLeft = 30
        Me.lblKazeiUriageRate4.JustifyPaddingRight = 30
        Me.lblKazeiUriageRate4.Location = New System.Drawing.Point(430, 353)
        Me.lblKazeiUriageRate4.Name = "lblKazeiUriageRate4"
        Me.lblKazeiUriageRate4.Size = New System.Drawing.Size(142, 17)
        Me.lblKazeiUriageRate4.TabIndex = 861
        Me.lblKazeiUriageRate4.Text = "切捨て"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 944)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine30.TabIndex = 890
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 903)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine29.TabIndex = 889
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 862)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine28.TabIndex = 888
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine27.Location = New System.Drawing.Point(0, 821)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine27.TabIndex = 887
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 780)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine24.TabIndex = 886
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 739)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine23.TabIndex = 885
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 698)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine22.TabIndex = 884
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 657)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine21.TabIndex = 883
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 616)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine20.TabIndex = 882
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 575)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine18.TabIndex = 881
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 534)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine17.TabIndex = 880
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 493)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine16.TabIndex = 879
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 452)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine15.TabIndex = 878
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 411)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine14.TabIndex = 877
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine13.TabIndex = 876
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine11.TabIndex = 875
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 288)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine10.TabIndex = 874
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 247)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine9.TabIndex = 873
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine8.TabIndex = 872
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 165)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine7.TabIndex = 871
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 124)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine6.TabIndex = 870
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 83)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine5.TabIndex = 869
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine4.TabIndex = 868
        Me.JalnorexLine4.TabStop = False
        '
        'lblYen1
        '
        Appearance201.TextHAlignAsString = "Center"
        Appearance201.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance201
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(126, 43)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 867
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.縦線
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(572, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(2, 1110)
        Me.JalnorexLine49.TabIndex = 607
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine141.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine141.LineWidth = 2
        Me.JalnorexLine141.Location = New System.Drawing.Point(0, 1108)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine141.TabIndex = 861
        Me.JalnorexLine141.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine140.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.横線
        Me.JalnorexLine140.LineWidth = 2
        Me.JalnorexLine140.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(574, 2)
        Me.JalnorexLine140.TabIndex = 861
        Me.JalnorexLine140.TabStop = False
        '
        'txtFhyo2_1Kingaku26F
        '
        Me.txtFhyo2_1Kingaku26F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku26F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku26F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_1Kingaku26F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku26F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku26F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku26F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku26F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku26F.Location = New System.Drawing.Point(432, 1076)
        Me.txtFhyo2_1Kingaku26F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku26F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku26F.Name = "txtFhyo2_1Kingaku26F"
        Me.txtFhyo2_1Kingaku26F.ReadOnly = True
        Me.txtFhyo2_1Kingaku26F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.BackwardTab})
        Me.txtFhyo2_1Kingaku26F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku26F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinIncrementSize.Medium, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku26F.TabIndex = 36
        Me.txtFhyo2_1Kingaku26F.TabStop = False
        Me.txtFhyo2_1Kingaku26F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku26F.Value = Nothing
    End Sub

End Class
