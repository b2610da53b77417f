Partial Class frmShzVR060KazeiNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtNogyoKazei17B
        '
        Me.txtNogyoKazei17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei17B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17B.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17B.TabIndex = 78
        Me.txtNogyoKazei17B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei17B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei17B.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine24.Location = New System.Drawing.Point(460, 542)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(143, 81)
        Me.JalnorexLine24.TabIndex = 1237
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine25.Location = New System.Drawing.Point(604, 294)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(141, 574)
        Me.JalnorexLine25.TabIndex = 1238
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine26.Location = New System.Drawing.Point(746, 294)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(142, 574)
        Me.JalnorexLine26.TabIndex = 1239
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine54.Location = New System.Drawing.Point(460, 829)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine54.TabIndex = 1240
        Me.JalnorexLine54.TabStop = False
        '
        'lblNogyoKazei25x1
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei25x1.Appearance = Appearance47
        Me.lblNogyoKazei25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei25x1.JustifyFull = True
        Me.lblNogyoKazei25x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei25x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei25x1.Location = New System.Drawing.Point(28, 788)
        Me.lblNogyoKazei25x1.Name = "lblNogyoKazei25x1"
        Me.lblNogyoKazei25x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei25x1.TabIndex = 1243
        Me.lblNogyoKazei25x1.Text = "土地改良費"
        '
        'lblNogyoKazei26x1
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei26x1.Appearance = Appearance34
        Me.lblNogyoKazei26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei26x1.JustifyFull = True
        Me.lblNogyoKazei26x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei26x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei26x1.Location = New System.Drawing.Point(28, 829)
        Me.lblNogyoKazei26x1.Name = "lblNogyoKazei26x1"
        Me.lblNogyoKazei26x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei26x1.TabIndex = 1244
        Me.lblNogyoKazei26x1.Text = "貸倒金"
        '
        'lblNogyoKazei30x1
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei30x1.Appearance = Appearance40
        Me.lblNogyoKazei30x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei30x1.JustifyFull = True
        Me.lblNogyoKazei30x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei30x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei30x1.Location = New System.Drawing.Point(28, 993)
        Me.lblNogyoKazei30x1.Name = "lblNogyoKazei30x1"
        Me.lblNogyoKazei30x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei30x1.TabIndex = 1245
        Me.lblNogyoKazei30x1.Text = "雑費"
        '
        'txtNogyoKazei31A
        '
        Me.txtNogyoKazei31A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31A.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNogyoKazei31A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31A.Location = New System.Drawing.Point(176, 1042)
        Me.txtNogyoKazei31A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31A.Name = "txtNogyoKazei31A"
        Me.txtNogyoKazei31A.ReadOnly = True
        Me.txtNogyoKazei31A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei31A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31A.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31A.TabIndex = 146
        Me.txtNogyoKazei31A.TabStop = False
        Me.txtNogyoKazei31A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei31A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei31A.Value = Nothing
        '
        'txtNogyoKazei31B
        '
        Me.txtNogyoKazei31B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31B.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNogyoKazei31B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31B.Location = New System.Drawing.Point(319, 1042)
        Me.txtNogyoKazei31B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31B.Name = "txtNogyoKazei31B"
        Me.txtNogyoKazei31B.ReadOnly = True
        Me.txtNogyoKazei31B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei31B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31B.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31B.TabIndex = 147
        Me.txtNogyoKazei31B.TabStop = False
        Me.txtNogyoKazei31B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei31B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei31B.Value = Nothing
        '
        'txtNogyoKazei31D
        '
        Me.txtNogyoKazei31D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31D.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNogyoKazei31D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31D.Location = New System.Drawing.Point(606, 1042)
        Me.txtNogyoKazei31D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31D.Name = "txtNogyoKazei31D"
        Me.txtNogyoKazei31D.ReadOnly = True
        Me.txtNogyoKazei31D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei31D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei31D.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31D.TabIndex = 149
        Me.txtNogyoKazei31D.TabStop = False
        Me.txtNogyoKazei31D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei31D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei31D.Value = Nothing
        '
        'txtNogyoKazei31E
        '
        Me.txtNogyoKazei31E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31E.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNogyoKazei31E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31E.Location = New System.Drawing.Point(748, 1042)
        Me.txtNogyoKazei31E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31E.Name = "txtNogyoKazei31E"
        Me.txtNogyoKazei31E.ReadOnly = True
        Me.txtNogyoKazei31E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei31E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31E.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31E.TabIndex = 150
        Me.txtNogyoKazei31E.TabStop = False
        Me.txtNogyoKazei31E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei31E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei31E.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Normal
        Me.JalnorexLine59.Location = New System.Drawing.Point(111, 1074)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine59.TabIndex = 1250
        Me.JalnorexLine59.TabStop = False
        '
        'lblNosanButsuIgaiTanaoroshidaka1
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance28.TextVAlignAsString = "Bottom"
        Me.lblNosanButsuIgaiTanaoroshidaka1.Appearance = Appearance28
        Me.lblNosanButsuIgaiTanaoroshidaka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanButsuIgaiTanaoroshidaka1.JustifyFull = True
        Me.lblNosanButsuIgaiTanaoroshidaka1.JustifyPaddingLeft = 2
        Me.lblNosanButsuIgaiTanaoroshidaka1.JustifyPaddingRight = 2
        Me.lblNosanButsuIgaiTanaoroshidaka1.Location = New System.Drawing.Point(28, 1075)
        Me.lblNosanButsuIgaiTanaoroshidaka1.Name = "lblNosanButsuIgaiTanaoroshidaka1"
        Me.lblNosanButsuIgaiTanaoroshidaka1.Size = New System.Drawing.Size(83, 40)
        Me.lblNosanButsuIgaiTanaoroshidaka1.TabIndex = 1251
        Me.lblNosanButsuIgaiTanaoroshidaka1.Text = "農産物以外"
        '
        'lblNosanButsuIgaiTanaoroshidaka2
        '
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance29.TextVAlignAsString = "Top"
        Me.lblNosanButsuIgaiTanaoroshidaka2.Appearance = Appearance29
        Me.lblNosanButsuIgaiTanaoroshidaka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanButsuIgaiTanaoroshidaka2.JustifyFull = True
        Me.lblNosanButsuIgaiTanaoroshidaka2.JustifyPaddingLeft = 2
        Me.lblNosanButsuIgaiTanaoroshidaka2.JustifyPaddingRight = 16
        Me.lblNosanButsuIgaiTanaoroshidaka2.Location = New System.Drawing.Point(28, 1116)
        Me.lblNosanButsuIgaiTanaoroshidaka2.Name = "lblNosanButsuIgaiTanaoroshidaka2"
        Me.lblNosanButsuIgaiTanaoroshidaka2.Size = New System.Drawing.Size(83, 40)
        Me.lblNosanButsuIgaiTanaoroshidaka2.TabIndex = 1252
        Me.lblNosanButsuIgaiTanaoroshidaka2.Text = "の棚卸高"
        '
        'lblNogyoKazei32x1
        '
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei32x1.Appearance = Appearance33
        Me.lblNogyoKazei32x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei32x1.JustifyFull = True
        Me.lblNogyoKazei32x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei32x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei32x1.Location = New System.Drawing.Point(112, 1075)
        Me.lblNogyoKazei32x1.Name = "lblNogyoKazei32x1"
        Me.lblNogyoKazei32x1.Size = New System.Drawing.Size(39, 40)
        Me.lblNogyoKazei32x1.TabIndex = 1253
        Me.lblNogyoKazei32x1.Text = "期首"
        '
        'lblNogyoKazei33x1
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei33x1.Appearance = Appearance35
        Me.lblNogyoKazei33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei33x1.JustifyFull = True
        Me.lblNogyoKazei33x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei33x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei33x1.Location = New System.Drawing.Point(112, 1116)
        Me.lblNogyoKazei33x1.Name = "lblNogyoKazei33x1"
        Me.lblNogyoKazei33x1.Size = New System.Drawing.Size(39, 40)
        Me.lblNogyoKazei33x1.TabIndex = 1254
        Me.lblNogyoKazei33x1.Text = "期末"
        '
        'lblNogyoKazei32x2
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei32x2.Appearance = Appearance36
        Me.lblNogyoKazei32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei32x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei32x2.Location = New System.Drawing.Point(152, 1075)
        Me.lblNogyoKazei32x2.Name = "lblNogyoKazei32x2"
        Me.lblNogyoKazei32x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei32x2.TabIndex = 1255
        Me.lblNogyoKazei32x2.Text = "32"
        '
        'lblNogyoKazei32x3
        '
        Me.lblNogyoKazei32x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei32x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei32x3.IsEllipse = True
        Me.lblNogyoKazei32x3.Location = New System.Drawing.Point(156, 1089)
        Me.lblNogyoKazei32x3.Name = "lblNogyoKazei32x3"
        Me.lblNogyoKazei32x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei32x3.TabIndex = 1256
        Me.lblNogyoKazei32x3.TabStop = False
        Me.lblNogyoKazei32x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei33x2
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei33x2.Appearance = Appearance37
        Me.lblNogyoKazei33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei33x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei33x2.Location = New System.Drawing.Point(152, 1116)
        Me.lblNogyoKazei33x2.Name = "lblNogyoKazei33x2"
        Me.lblNogyoKazei33x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei33x2.TabIndex = 1257
        Me.lblNogyoKazei33x2.Text = "33"
        '
        'lblNogyoKazei33x3
        '
        Me.lblNogyoKazei33x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei33x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei33x3.IsEllipse = True
        Me.lblNogyoKazei33x3.Location = New System.Drawing.Point(156, 1130)
        Me.lblNogyoKazei33x3.Name = "lblNogyoKazei33x3"
        Me.lblNogyoKazei33x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei33x3.TabIndex = 1258
        Me.lblNogyoKazei33x3.TabStop = False
        Me.lblNogyoKazei33x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei34x3
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei34x3.Appearance = Appearance38
        Me.lblNogyoKazei34x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei34x3.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x3.Location = New System.Drawing.Point(152, 1157)
        Me.lblNogyoKazei34x3.Name = "lblNogyoKazei34x3"
        Me.lblNogyoKazei34x3.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei34x3.TabIndex = 1259
        Me.lblNogyoKazei34x3.Text = "34"
        '
        'lblNogyoKazei34x4
        '
        Me.lblNogyoKazei34x4.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei34x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei34x4.IsEllipse = True
        Me.lblNogyoKazei34x4.Location = New System.Drawing.Point(156, 1171)
        Me.lblNogyoKazei34x4.Name = "lblNogyoKazei34x4"
        Me.lblNogyoKazei34x4.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei34x4.TabIndex = 1260
        Me.lblNogyoKazei34x4.TabStop = False
        Me.lblNogyoKazei34x4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtNogyoKazei32A
        '
        Me.txtNogyoKazei32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei32A.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNogyoKazei32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei32A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei32A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei32A.Location = New System.Drawing.Point(176, 1083)
        Me.txtNogyoKazei32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei32A.Name = "txtNogyoKazei32A"
        Me.txtNogyoKazei32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei32A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei32A.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei32A.TabIndex = 152
        Me.txtNogyoKazei32A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei32A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei32A.Value = Nothing
        '
        'txtNogyoKazei33A
        '
        Me.txtNogyoKazei33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei33A.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNogyoKazei33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei33A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei33A.Location = New System.Drawing.Point(176, 1124)
        Me.txtNogyoKazei33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei33A.Name = "txtNogyoKazei33A"
        Me.txtNogyoKazei33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei33A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei33A.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei33A.TabIndex = 153
        Me.txtNogyoKazei33A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei33A.Value = Nothing
        '
        'txtNogyoKazei34A
        '
        Me.txtNogyoKazei34A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei34A.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNogyoKazei34A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei34A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei34A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei34A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei34A.Location = New System.Drawing.Point(176, 1165)
        Me.txtNogyoKazei34A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei34A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei34A.Name = "txtNogyoKazei34A"
        Me.txtNogyoKazei34A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.ZenKaku, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtNogyoKazei34A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei34A.Spin = New GrapeCity.Win.Input.Spin(0.0R, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei34A.TabIndex = 154
        Me.txtNogyoKazei34A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtNogyoKazei34A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei34A.Value = Nothing
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine61.Location = New System.Drawing.Point(317, 1075)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(142, 205)
        Me.JalnorexLine61.TabIndex = 1264
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine62.Location = New System.Drawing.Point(460, 1075)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(143, 205)
        Me.JalnorexLine62.TabIndex = 1265
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine93.Location = New System.Drawing.Point(604, 1075)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(141, 205)
        Me.JalnorexLine93.TabIndex = 1266
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine94.Location = New System.Drawing.Point(746, 1075)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(142, 205)
        Me.JalnorexLine94.TabIndex = 1267
        Me.JalnorexLine94.TabStop = False
        '
        'lblNogyoKazei34x1
        '
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Bottom"
        Me.lblNogyoKazei34x1.Appearance = Appearance39
        Me.lblNogyoKazei34x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x1.Location = New System.Drawing.Point(28, 1157)
        Me.lblNogyoKazei34x1.Name = "lblNogyoKazei34x1"
        Me.lblNogyoKazei34x1.Size = New System.Drawing.Size(125, 20)
        Me.lblNogyoKazei34x1.TabIndex = 1276
        Me.lblNogyoKazei34x1.Text = "経費から差し引く果"
        '
        'lblNogyoKazei34x2
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Top"
        Me.lblNogyoKazei34x2.Appearance = Appearance41
        Me.lblNogyoKazei34x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x2.Location = New System.Drawing.Point(28, 1177)
        Me.lblNogyoKazei34x2.Name = "lblNogyoKazei34x2"
        Me.lblNogyoKazei34x2.Size = New System.Drawing.Size(125, 20)
        Me.lblNogyoKazei34x2.TabIndex = 1277
        Me.lblNogyoKazei34x2.Text = "樹牛馬等の育成費用"
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Normal
        Me.JalnorexLine107.Location = New System.Drawing.Point(888, 10)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(1, 1272)
        Me.JalnorexLine107.TabIndex = 1282
        Me.JalnorexLine107.TabStop = False
        '
        'txtNogyoKazei8F
        '
        Me.txtNogyoKazei8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8F.ClearAction = GrapeCity.Win.Input.ClearAction.Blank

    End Sub

End Class
