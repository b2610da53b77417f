Partial Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo4_1Kingaku1_1E
        '
        Me.txtFhyo4_1Kingaku1_1E.Name = "txtFhyo4_1Kingaku1_1E"
        Me.txtFhyo4_1Kingaku1_1E.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1_1E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1E.TabIndex = 2
        Me.txtFhyo4_1Kingaku1_1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku1_1E.Value = Nothing
        '
        'txtFhyo4_1Kingaku1_1D
        '
        Me.txtFhyo4_1Kingaku1_1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1D.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo4_1Kingaku1_1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1_1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1D.Location = New System.Drawing.Point(342, 105)
        Me.txtFhyo4_1Kingaku1_1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1_1D.Name = "txtFhyo4_1Kingaku1_1D"
        Me.txtFhyo4_1Kingaku1_1D.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1_1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1D.TabIndex = 1
        Me.txtFhyo4_1Kingaku1_1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku1_1D.Value = Nothing
        '
        'lblFhyo4_1Kingaku1_1x2
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1_1x2.Appearance = Appearance45
        Me.lblFhyo4_1Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1_1x2.Location = New System.Drawing.Point(2, 107)
        Me.lblFhyo4_1Kingaku1_1x2.Name = "lblFhyo4_1Kingaku1_1x2"
        Me.lblFhyo4_1Kingaku1_1x2.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_1Kingaku1_1x2.TabIndex = 1794
        Me.lblFhyo4_1Kingaku1_1x2.Text = "の対価の額"
        '
        'lblFhyo4_1Kingaku1_1x3
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1_1x3.Appearance = Appearance46
        Me.lblFhyo4_1Kingaku1_1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1_1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1_1x3.JustifyFull = True
        Me.lblFhyo4_1Kingaku1_1x3.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1_1x3.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1_1x3.Location = New System.Drawing.Point(2, 125)
        Me.lblFhyo4_1Kingaku1_1x3.Name = "lblFhyo4_1Kingaku1_1x3"
        Me.lblFhyo4_1Kingaku1_1x3.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_1Kingaku1_1x3.TabIndex = 1793
        Me.lblFhyo4_1Kingaku1_1x3.Text = "（付表４－１ ①－１）"
        '
        'lblFhyo4_1Kingaku1_1x1
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1_1x1.Appearance = Appearance47
        Me.lblFhyo4_1Kingaku1_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1_1x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku1_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1_1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1_1x1.Location = New System.Drawing.Point(2, 89)
        Me.lblFhyo4_1Kingaku1_1x1.Name = "lblFhyo4_1Kingaku1_1x1"
        Me.lblFhyo4_1Kingaku1_1x1.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_1Kingaku1_1x1.TabIndex = 1792
        Me.lblFhyo4_1Kingaku1_1x1.Text = "課税資産の譲渡等"
        '
        'txtFhyo5_1Kingaku3X
        '
        Me.txtFhyo5_1Kingaku3X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku3X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku3X.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo5_1Kingaku3X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku3X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku3X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku3X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku3X.Location = New System.Drawing.Point(181, 278)
        Me.txtFhyo5_1Kingaku3X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku3X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku3X.Name = "txtFhyo5_1Kingaku3X"
        Me.txtFhyo5_1Kingaku3X.ReadOnly = True
        Me.txtFhyo5_1Kingaku3X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku3X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku3X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3X.TabIndex = 16
        Me.txtFhyo5_1Kingaku3X.TabStop = False
        Me.txtFhyo5_1Kingaku3X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku3X.Value = Nothing
        '
        'txtFhyo5_1Kingaku2X
        '
        Me.txtFhyo5_1Kingaku2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku2X.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo5_1Kingaku2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku2X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku2X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku2X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku2X.Location = New System.Drawing.Point(181, 237)
        Me.txtFhyo5_1Kingaku2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku2X.Name = "txtFhyo5_1Kingaku2X"
        Me.txtFhyo5_1Kingaku2X.ReadOnly = True
        Me.txtFhyo5_1Kingaku2X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku2X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2X.TabIndex = 12
        Me.txtFhyo5_1Kingaku2X.TabStop = False
        Me.txtFhyo5_1Kingaku2X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku2X.Value = Nothing
        '
        'txtFhyo5_1Kingaku1X
        '
        Me.txtFhyo5_1Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku1X.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo5_1Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1X.Location = New System.Drawing.Point(181, 196)
        Me.txtFhyo5_1Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku1X.Name = "txtFhyo5_1Kingaku1X"
        Me.txtFhyo5_1Kingaku1X.ReadOnly = True
        Me.txtFhyo5_1Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1X.TabIndex = 8
        Me.txtFhyo5_1Kingaku1X.TabStop = False
        Me.txtFhyo5_1Kingaku1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku1X.Value = Nothing
        '
        'txtFhyo4_1Kingaku1X
        '
        Me.txtFhyo4_1Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1X.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo4_1Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1X.Location = New System.Drawing.Point(181, 155)
        Me.txtFhyo4_1Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1X.Name = "txtFhyo4_1Kingaku1X"
        Me.txtFhyo4_1Kingaku1X.ReadOnly = True
        Me.txtFhyo4_1Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1X.TabIndex = 4
        Me.txtFhyo4_1Kingaku1X.TabStop = False
        Me.txtFhyo4_1Kingaku1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku1X.Value = Nothing
        '
        'txtFhyo4_1Kingaku1_1X
        '
        Me.txtFhyo4_1Kingaku1_1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1X.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo4_1Kingaku1_1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1_1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1X.Location = New System.Drawing.Point(181, 105)
        Me.txtFhyo4_1Kingaku1_1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1_1X.Name = "txtFhyo4_1Kingaku1_1X"
        Me.txtFhyo4_1Kingaku1_1X.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1_1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1X.TabIndex = 0
        Me.txtFhyo4_1Kingaku1_1X.TabStop = False
        Me.txtFhyo4_1Kingaku1_1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku1_1X.Value = Nothing
        '
        'txtFhyo4_1Kingaku1_1F
        '
        Me.txtFhyo4_1Kingaku1_1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1F.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo4_1Kingaku1_1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1_1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1F.Location = New System.Drawing.Point(664, 105)
        Me.txtFhyo4_1Kingaku1_1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1_1F.Name = "txtFhyo4_1Kingaku1_1F"
        Me.txtFhyo4_1Kingaku1_1F.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1_1F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1F.TabIndex = 3
        Me.txtFhyo4_1Kingaku1_1F.TabStop = False
        Me.txtFhyo4_1Kingaku1_1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku1_1F.Value = Nothing
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Under
        Me.JalnorexLine116.Location = New System.Drawing.Point(0, 146)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine116.TabIndex = 1783
        Me.JalnorexLine116.TabStop = False
        '
        'lblFhyo4_1Kingaku1x2
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1x2.Appearance = Appearance48
        Me.lblFhyo4_1Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1x2.Location = New System.Drawing.Point(2, 167)
        Me.lblFhyo4_1Kingaku1x2.Name = "lblFhyo4_1Kingaku1x2"
        Me.lblFhyo4_1Kingaku1x2.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_1Kingaku1x2.TabIndex = 1782
        Me.lblFhyo4_1Kingaku1x2.Text = "（付表４－１ ①）"
        '
        'txtFhyo4_1Kingaku1E
        '
        Me.txtFhyo4_1Kingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1E.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo4_1Kingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1E.Location = New System.Drawing.Point(503, 155)
        Me.txtFhyo4_1Kingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1E.Name = "txtFhyo4_1Kingaku1E"
        Me.txtFhyo4_1Kingaku1E.ReadOnly = True
        Me.txtFhyo4_1Kingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1E.TabIndex = 6
        Me.txtFhyo4_1Kingaku1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku1E.Value = Nothing
        '
        'txtFhyo4_1Kingaku1D
        '
        Me.txtFhyo4_1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo4_1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1D.Location = New System.Drawing.Point(342, 155)
        Me.txtFhyo4_1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1D.Name = "txtFhyo4_1Kingaku1D"
        Me.txtFhyo4_1Kingaku1D.ReadOnly = True
        Me.txtFhyo4_1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1D.TabIndex = 5
        Me.txtFhyo4_1Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku1D.Value = Nothing
        '
        'txtFhyo5_1Kingaku1E
        '
        Me.txtFhyo5_1Kingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku1E.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo5_1Kingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1E.Location = New System.Drawing.Point(503, 196)
        Me.txtFhyo5_1Kingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku1E.Name = "txtFhyo5_1Kingaku1E"
        Me.txtFhyo5_1Kingaku1E.ReadOnly = True
        Me.txtFhyo5_1Kingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku1E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1E.TabIndex = 10
        Me.txtFhyo5_1Kingaku1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku1E.Value = Nothing
        '
        'txtFhyo5_1Kingaku1D
        '
        Me.txtFhyo5_1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo5_1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1D.Location = New System.Drawing.Point(342, 196)
        Me.txtFhyo5_1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku1D.Name = "txtFhyo5_1Kingaku1D"
        Me.txtFhyo5_1Kingaku1D.ReadOnly = True
        Me.txtFhyo5_1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1D.TabIndex = 9
        Me.txtFhyo5_1Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku1D.Value = Nothing
        '
        'txtFhyo4_1Kingaku1F
        '
        Me.txtFhyo4_1Kingaku1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1F.ClearAction = GrapeCity.Win.Input.ClearAction.SetToNull
        Me.txtFhyo4_1Kingaku1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.CenterRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1F.Location = New System.Drawing.Point(664, 155)
        Me.txtFhyo4_1Kingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1F.Name = "txtFhyo4_1Kingaku1F"
        Me.txtFhyo4_1Kingaku1F.ReadOnly = True
    End Sub

End Class
