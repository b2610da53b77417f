Partial Public Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

#Region " Windows Form デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows Form デザイナで必要です。
    'Windows Form デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.Location = New System.Drawing.Point(27, 750)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine50.TabIndex = 988
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(27, 750)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine49.TabIndex = 987
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(27, 668)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine48.TabIndex = 986
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(27, 627)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine47.TabIndex = 985
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(27, 586)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine46.TabIndex = 984
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(27, 545)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine45.TabIndex = 983
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(27, 504)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine44.TabIndex = 982
        Me.JalnorexLine44.TabStop = False
        '
        'lblJigyoKazei8x1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei8x1.Appearance = Appearance2
        Me.lblJigyoKazei8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei8x1.JustifyFull = True
        Me.lblJigyoKazei8x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei8x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei8x1.Location = New System.Drawing.Point(28, 341)
        Me.lblJigyoKazei8x1.Name = "lblJigyoKazei8x1"
        Me.lblJigyoKazei8x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei8x1.TabIndex = 979
        Me.lblJigyoKazei8x1.Text = "租税公課"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(27, 340)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1027)
        Me.JalnorexLine40.TabIndex = 977
        Me.JalnorexLine40.TabStop = False
        '
        'txtJigyoKazei7A
        '
        Me.txtJigyoKazei7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei7A.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei7A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei7A.Location = New System.Drawing.Point(176, 307)
        Me.txtJigyoKazei7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei7A.Name = "txtJigyoKazei7A"
        Me.txtJigyoKazei7A.ReadOnly = True
        Me.txtJigyoKazei7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei7A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei7A.TabIndex = 16
        Me.txtJigyoKazei7A.TabStop = False
        Me.txtJigyoKazei7A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei7A.Value = Nothing
        '
        'lblJigyoKazei7x2
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei7x2.Appearance = Appearance37
        Me.lblJigyoKazei7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei7x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei7x2.Location = New System.Drawing.Point(152, 299)
        Me.lblJigyoKazei7x2.Name = "lblJigyoKazei7x2"
        Me.lblJigyoKazei7x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei7x2.TabIndex = 971
        Me.lblJigyoKazei7x2.Text = "⑦"
        '
        'lblJigyoKazei7x1
        '
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei7x1.Appearance = Appearance36
        Me.lblJigyoKazei7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei7x1.JustifyFull = True
        Me.lblJigyoKazei7x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei7x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei7x1.Location = New System.Drawing.Point(2, 299)
        Me.lblJigyoKazei7x1.Name = "lblJigyoKazei7x1"
        Me.lblJigyoKazei7x1.Size = New System.Drawing.Size(149, 40)
        Me.lblJigyoKazei7x1.TabIndex = 970
        Me.lblJigyoKazei7x1.Text = "差引金額"
        '
        'txtJigyoKazei6A
        '
        Me.txtJigyoKazei6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei6A.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei6A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei6A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei6A.Location = New System.Drawing.Point(176, 265)
        Me.txtJigyoKazei6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei6A.Name = "txtJigyoKazei6A"
        Me.txtJigyoKazei6A.ReadOnly = True
        Me.txtJigyoKazei6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei6A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei6A.TabIndex = 15
        Me.txtJigyoKazei6A.TabStop = False
        Me.txtJigyoKazei6A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei6A.Value = Nothing
        '
        'txtJigyoKazei5A
        '
        Me.txtJigyoKazei5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei5A.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei5A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei5A.Location = New System.Drawing.Point(176, 224)
        Me.txtJigyoKazei5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei5A.Name = "txtJigyoKazei5A"
        Me.txtJigyoKazei5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei5A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei5A.TabIndex = 14
        Me.txtJigyoKazei5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei5A.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.FrameLeftTopDiagonal
        Me.JalnorexLine24.Location = New System.Drawing.Point(460, 175)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(143, 164)
        Me.JalnorexLine24.TabIndex = 956
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.FrameLeftTopDiagonal
        Me.JalnorexLine23.Location = New System.Drawing.Point(317, 175)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(142, 164)
        Me.JalnorexLine23.TabIndex = 955
        Me.JalnorexLine23.TabStop = False
        '
        'txtJigyoKazei4A
        '
        Me.txtJigyoKazei4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei4A.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei4A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei4A.Location = New System.Drawing.Point(176, 183)
        Me.txtJigyoKazei4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei4A.Name = "txtJigyoKazei4A"
        Me.txtJigyoKazei4A.ReadOnly = True
        Me.txtJigyoKazei4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei4A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei4A.TabIndex = 13
        Me.txtJigyoKazei4A.TabStop = False
        Me.txtJigyoKazei4A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei4A.Value = Nothing
        '
        'txtJigyoKazei3E
        '
        Me.txtJigyoKazei3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei3E.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei3E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3E.Location = New System.Drawing.Point(748, 142)
        Me.txtJigyoKazei3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei3E.Name = "txtJigyoKazei3E"
        Me.txtJigyoKazei3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei3E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3E.TabIndex = 10
        Me.txtJigyoKazei3E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei3E.Value = Nothing
        '
        'txtJigyoKazei3D
        '
        Me.txtJigyoKazei3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei3D.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei3D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3D.Location = New System.Drawing.Point(606, 142)
        Me.txtJigyoKazei3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei3D.Name = "txtJigyoKazei3D"
        Me.txtJigyoKazei3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei3D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3D.TabIndex = 9
        Me.txtJigyoKazei3D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei3D.Value = Nothing
        '
        'txtJigyoKazei3C
        '
        Me.txtJigyoKazei3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei3C.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei3C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei3C.Location = New System.Drawing.Point(464, 142)
        Me.txtJigyoKazei3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei3C.Name = "txtJigyoKazei3C"
        Me.txtJigyoKazei3C.ReadOnly = True
        Me.txtJigyoKazei3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei3C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3C.TabIndex = 8
        Me.txtJigyoKazei3C.TabStop = False
        Me.txtJigyoKazei3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei3C.Value = Nothing
        '
        'txtJigyoKazei3B
        '
        Me.txtJigyoKazei3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei3B.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei3B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3B.Location = New System.Drawing.Point(319, 142)
        Me.txtJigyoKazei3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei3B.Name = "txtJigyoKazei3B"
        Me.txtJigyoKazei3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei3B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3B.TabIndex = 7
        Me.txtJigyoKazei3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei3B.Value = Nothing
        '
        'txtJigyoKazei3A
        '
        Me.txtJigyoKazei3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei3A.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei3A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei3A.Location = New System.Drawing.Point(176, 142)
        Me.txtJigyoKazei3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei3A.Name = "txtJigyoKazei3A"
        Me.txtJigyoKazei3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei3A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3A.TabIndex = 6
        Me.txtJigyoKazei3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei3A.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.FrameLeftTopDiagonal
        Me.JalnorexLine22.Location = New System.Drawing.Point(746, 93)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine22.TabIndex = 948
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.FrameLeftTopDiagonal
        Me.JalnorexLine21.Location = New System.Drawing.Point(604, 93)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(139, 40)
        Me.JalnorexLine21.TabIndex = 947
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.FrameLeftTopDiagonal
        Me.JalnorexLine20.Location = New System.Drawing.Point(460, 93)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine20.TabIndex = 946
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.FrameLeftTopDiagonal
        Me.JalnorexLine19.Location = New System.Drawing.Point(317, 93)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine19.TabIndex = 945
        Me.JalnorexLine19.TabStop = False
        '
        'txtJigyoKazei2A
        '
        Me.txtJigyoKazei2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei2A.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtJigyoKazei2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei2A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei2A.Location = New System.Drawing.Point(176, 101)
        Me.txtJigyoKazei2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei2A.Name = "txtJigyoKazei2A"
        Me.txtJigyoKazei2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.ClearValue, GrapeCity.Win.Input.KeyActions.NextControlOrForm, GrapeCity.Win.Input.KeyActions.PreviousControlOrForm})
        Me.txtJigyoKazei2A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei2A.TabIndex = 5
        Me.txtJigyoKazei2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei2A.Value = Nothing
        '
        'lblJigyoKazei6x2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei6x2.Appearance = Appearance4
        Me.lblJigyoKazei6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei6x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei6x2.Location = New System.Drawing.Point(152, 257)
        Me.lblJigyoKazei6x2.Name = "lblJigyoKazei6x2"
        Me.lblJigyoKazei6x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei6x2.TabIndex = 943
        Me.lblJigyoKazei6x2.Text = "⑥"
        '
        'lblJigyoKazei5x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei5x2.Appearance = Appearance5
        Me.lblJigyoKazei5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei5x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei5x2.Location = New System.Drawing.Point(152, 216)
        Me.lblJigyoKazei5x2.Name = "lblJigyoKazei5x2"
        Me.lblJigyoKazei5x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei5x2.TabIndex = 942
        Me.lblJigyoKazei5x2.Text = "⑤"
        '
        'lblJigyoKazei4x2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei4x2.Appearance = Appearance6
        Me.lblJigyoKazei4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei4x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei4x2.Location = New System.Drawing.Point(152, 175)
        Me.lblJigyoKazei4x2.Name = "lblJigyoKazei4x2"
        Me.lblJigyoKazei4x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei4x2.TabIndex = 941
        Me.lblJigyoKazei4x2.Text = "④"
        '
        'lblJigyoKazei3x2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei3x2.Appearance = Appearance7
    End Sub

#End Region

End Class
