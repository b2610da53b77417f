Partial Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.TabIndex = 982
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine43.Location = New System.Drawing.Point(27, 557)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine43.TabIndex = 981
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine42.Location = New System.Drawing.Point(27, 516)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine42.TabIndex = 980
        Me.JalnorexLine42.TabStop = False
        '
        'lblNogyoKazei8x1
        '
        Appearance117.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei8x1.Appearance = Appearance117
        Me.lblNogyoKazei8x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei8x1.JustifyFull = True
        Me.lblNogyoKazei8x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei8x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei8x1.Location = New System.Drawing.Point(28, 435)
        Me.lblNogyoKazei8x1.Name = "lblNogyoKazei8x1"
        Me.lblNogyoKazei8x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei8x1.TabIndex = 979
        Me.lblNogyoKazei8x1.Text = "租税公課"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(27, 475)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine41.TabIndex = 978
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLeft
        Me.JalnorexLine40.Location = New System.Drawing.Point(27, 435)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1148)
        Me.JalnorexLine40.TabIndex = 977
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine39.Location = New System.Drawing.Point(746, 393)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine39.TabIndex = 976
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine38.Location = New System.Drawing.Point(603, 393)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine38.TabIndex = 975
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine37.Location = New System.Drawing.Point(460, 393)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine37.TabIndex = 974
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine36.Location = New System.Drawing.Point(317, 393)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine36.TabIndex = 973
        Me.JalnorexLine36.TabStop = False
        '
        'txtNogyoKazei7A
        '
        Me.txtNogyoKazei7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei7A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei7A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei7A.Location = New System.Drawing.Point(176, 401)
        Me.txtNogyoKazei7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei7A.Name = "txtNogyoKazei7A"
        Me.txtNogyoKazei7A.ReadOnly = True
        Me.txtNogyoKazei7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei7A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei7A.TabIndex = 29
        Me.txtNogyoKazei7A.TabStop = False
        Me.txtNogyoKazei7A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei7A.Value = Nothing
        '
        'lblNogyoKazei7x2
        '
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei7x2.Appearance = Appearance120
        Me.lblNogyoKazei7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei7x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei7x2.Location = New System.Drawing.Point(152, 393)
        Me.lblNogyoKazei7x2.Name = "lblNogyoKazei7x2"
        Me.lblNogyoKazei7x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei7x2.TabIndex = 971
        Me.lblNogyoKazei7x2.Text = "⑦"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 433)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine35.TabIndex = 969
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine34.Location = New System.Drawing.Point(746, 352)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine34.TabIndex = 968
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine33.Location = New System.Drawing.Point(603, 352)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine33.TabIndex = 967
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine32.Location = New System.Drawing.Point(460, 352)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine32.TabIndex = 966
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine31.Location = New System.Drawing.Point(317, 352)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine31.TabIndex = 965
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine30.Location = New System.Drawing.Point(746, 311)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine30.TabIndex = 963
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine29.Location = New System.Drawing.Point(603, 311)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine29.TabIndex = 962
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine28.Location = New System.Drawing.Point(460, 311)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine28.TabIndex = 961
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine27.Location = New System.Drawing.Point(317, 311)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine27.TabIndex = 960
        Me.JalnorexLine27.TabStop = False
        '
        'txtNogyoKazei5A
        '
        Me.txtNogyoKazei5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei5A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei5A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei5A.Location = New System.Drawing.Point(176, 319)
        Me.txtNogyoKazei5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei5A.Name = "txtNogyoKazei5A"
        Me.txtNogyoKazei5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei5A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei5A.TabIndex = 27
        Me.txtNogyoKazei5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei5A.Value = Nothing
        '
        'txtNogyoKazei4A
        '
        Me.txtNogyoKazei4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei4A.Location = New System.Drawing.Point(176, 278)
        Me.txtNogyoKazei4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4A.Name = "txtNogyoKazei4A"
        Me.txtNogyoKazei4A.ReadOnly = True
        Me.txtNogyoKazei4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei4A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4A.TabIndex = 22
        Me.txtNogyoKazei4A.TabStop = False
        Me.txtNogyoKazei4A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei4A.Value = Nothing
        '
        'txtNogyoKazei3E
        '
        Me.txtNogyoKazei3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3E.Location = New System.Drawing.Point(748, 196)
        Me.txtNogyoKazei3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3E.Name = "txtNogyoKazei3E"
        Me.txtNogyoKazei3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei3E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3E.TabIndex = 18
        Me.txtNogyoKazei3E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei3E.Value = Nothing
        '
        'txtNogyoKazei3D
        '
        Me.txtNogyoKazei3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3D.Location = New System.Drawing.Point(605, 196)
        Me.txtNogyoKazei3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3D.Name = "txtNogyoKazei3D"
        Me.txtNogyoKazei3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei3D.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3D.TabIndex = 17
        Me.txtNogyoKazei3D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei3D.Value = Nothing
        '
        'txtNogyoKazei3C
        '
        Me.txtNogyoKazei3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei3C.Location = New System.Drawing.Point(462, 196)
        Me.txtNogyoKazei3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3C.Name = "txtNogyoKazei3C"
        Me.txtNogyoKazei3C.ReadOnly = True
        Me.txtNogyoKazei3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei3C.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3C.TabIndex = 16
        Me.txtNogyoKazei3C.TabStop = False
        Me.txtNogyoKazei3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei3C.Value = Nothing
        '
        'txtNogyoKazei3B
        '
        Me.txtNogyoKazei3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3B.Location = New System.Drawing.Point(319, 196)
        Me.txtNogyoKazei3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3B.Name = "txtNogyoKazei3B"
        Me.txtNogyoKazei3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei3B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3B.TabIndex = 15
        Me.txtNogyoKazei3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei3B.Value = Nothing
        '
        'txtNogyoKazei3A
        '
        Me.txtNogyoKazei3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3A.Location = New System.Drawing.Point(176, 196)
        Me.txtNogyoKazei3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3A.Name = "txtNogyoKazei3A"
        Me.txtNogyoKazei3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei3A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3A.TabIndex = 14
        Me.txtNogyoKazei3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei3A.Value = Nothing
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine19.Location = New System.Drawing.Point(317, 106)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine19.TabIndex = 945
        Me.JalnorexLine19.TabStop = False
        '
        'txtNogyoKazei1E
        '
        Me.txtNogyoKazei1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1E.Location = New System.Drawing.Point(748, 80)
        Me.txtNogyoKazei1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1E.Name = "txtNogyoKazei1E"
        Me.txtNogyoKazei1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei1E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1E.TabIndex = 4
        Me.txtNogyoKazei1E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei1E.Value = Nothing
        '
        'txtNogyoKazei1D
        '
        Me.txtNogyoKazei1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1D.Location = New System.Drawing.Point(605, 80)
        Me.txtNogyoKazei1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1D.Name = "txtNogyoKazei1D"
        Me.txtNogyoKazei1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.ZeroFill, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtNogyoKazei1D.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1D.TabIndex = 3
        Me.txtNogyoKazei1D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei1D.Value = Nothing
        '
        'txtNogyoKazei1C
        '
        Me.txtNogyoKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei1C.Location = New System.Drawing.Point(462, 80)
        Me.txtNogyoKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1C.Name = "txtNogyoKazei1C"

    End Sub

End Class
