Partial Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNogyoKazei19B
        '
        Me.txtNogyoKazei19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei19B.Name = "txtNogyoKazei19B"
        Me.txtNogyoKazei19B.ReadOnly = True
        Me.txtNogyoKazei19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei19B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei19B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei19B.TabIndex = 87
        Me.txtNogyoKazei19B.TabStop = False
        Me.txtNogyoKazei19B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei19B.Value = Nothing
        '
        'lblNogyoKazei20x1
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei20x1.Appearance = Appearance21
        Me.lblNogyoKazei20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei20x1.JustifyFull = True
        Me.lblNogyoKazei20x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei20x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei20x1.Location = New System.Drawing.Point(28, 583)
        Me.lblNogyoKazei20x1.Name = "lblNogyoKazei20x1"
        Me.lblNogyoKazei20x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei20x1.TabIndex = 1075
        Me.lblNogyoKazei20x1.Text = "減価償却費"
        '
        'lblNogyoKazei20x2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei20x2.Appearance = Appearance23
        Me.lblNogyoKazei20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei20x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei20x2.Location = New System.Drawing.Point(152, 583)
        Me.lblNogyoKazei20x2.Name = "lblNogyoKazei20x2"
        Me.lblNogyoKazei20x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei20x2.TabIndex = 1076
        Me.lblNogyoKazei20x2.Text = "⑳"
        '
        'txtNogyoKazei20A
        '
        Me.txtNogyoKazei20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei20A.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei20A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei20A.Location = New System.Drawing.Point(176, 591)
        Me.txtNogyoKazei20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei20A.Name = "txtNogyoKazei20A"
        Me.txtNogyoKazei20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei20A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei20A.TabIndex = 89
        Me.txtNogyoKazei20A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei20A.Value = Nothing
        '
        'txtNogyoKazei22B
        '
        Me.txtNogyoKazei22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei22B.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22B.Location = New System.Drawing.Point(319, 673)
        Me.txtNogyoKazei22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei22B.Name = "txtNogyoKazei22B"
        Me.txtNogyoKazei22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei22B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22B.TabIndex = 97
        Me.txtNogyoKazei22B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei22B.Value = Nothing
        '
        'txtNogyoKazei22C
        '
        Me.txtNogyoKazei22C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei22C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei22C.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei22C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei22C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei22C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei22C.Location = New System.Drawing.Point(462, 673)
        Me.txtNogyoKazei22C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei22C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei22C.Name = "txtNogyoKazei22C"
        Me.txtNogyoKazei22C.ReadOnly = True
        Me.txtNogyoKazei22C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei22C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei22C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22C.TabIndex = 98
        Me.txtNogyoKazei22C.TabStop = False
        Me.txtNogyoKazei22C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei22C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei22C.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine63.Location = New System.Drawing.Point(27, 664)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine63.TabIndex = 1082
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine64.Location = New System.Drawing.Point(27, 705)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine64.TabIndex = 1083
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine65.Location = New System.Drawing.Point(27, 746)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine65.TabIndex = 1084
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizonLine
        Me.JalnorexLine66.Location = New System.Drawing.Point(27, 787)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine66.TabIndex = 1085
        Me.JalnorexLine66.TabStop = False
        '
        'Section21Label1
        '
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance22.TextVAlignAsString = "Middle"
        Me.Section21Label1.Appearance = Appearance22
        Me.Section21Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section21Label1.JustifyFull = True
        Me.Section21Label1.JustifyPaddingLeft = 2
        Me.Section21Label1.JustifyPaddingRight = 2
        Me.Section21Label1.Location = New System.Drawing.Point(28, 624)
        Me.Section21Label1.Name = "lblNogyoKazei21x1"
        Me.Section21Label1.Size = New System.Drawing.Size(123, 40)
        Me.Section21Label1.TabIndex = 1086
        Me.Section21Label1.Text = "荷造運賃手数料"
        '
        'Section21Label2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.Section21Label2.Appearance = Appearance24
        Me.Section21Label2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Section21Label2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section21Label2.Location = New System.Drawing.Point(152, 624)
        Me.Section21Label2.Name = "lblNogyoKazei21x2"
        Me.Section21Label2.Size = New System.Drawing.Size(21, 40)
        Me.Section21Label2.TabIndex = 1087
        Me.Section21Label2.Text = "21"
        '
        'Section21TransparentLabel3
        '
        Me.Section21TransparentLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.Section21TransparentLabel3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Section21TransparentLabel3.IsEllipse = True
        Me.Section21TransparentLabel3.Location = New System.Drawing.Point(156, 638)
        Me.Section21TransparentLabel3.Name = "lblNogyoKazei21x3"
        Me.Section21TransparentLabel3.Size = New System.Drawing.Size(13, 13)
        Me.Section21TransparentLabel3.TabIndex = 1088
        Me.Section21TransparentLabel3.TabStop = False
        Me.Section21TransparentLabel3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtNogyoKazei21A
        '
        Me.txtNogyoKazei21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei21A.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21A.Location = New System.Drawing.Point(176, 632)
        Me.txtNogyoKazei21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei21A.Name = "txtNogyoKazei21A"
        Me.txtNogyoKazei21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21A.TabIndex = 91
        Me.txtNogyoKazei21A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei21A.Value = Nothing
        '
        'txtNogyoKazei21B
        '
        Me.txtNogyoKazei21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei21B.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei21B.Location = New System.Drawing.Point(319, 632)
        Me.txtNogyoKazei21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei21B.Name = "txtNogyoKazei21B"
        Me.txtNogyoKazei21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21B.TabIndex = 92
        Me.txtNogyoKazei21B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei21B.Value = Nothing
        '
        'txtNogyoKazei21C
        '
        Me.txtNogyoKazei21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei21C.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei21C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei21C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei21C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei21C.Location = New System.Drawing.Point(462, 632)
        Me.txtNogyoKazei21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei21C.Name = "txtNogyoKazei21C"
        Me.txtNogyoKazei21C.ReadOnly = True
        Me.txtNogyoKazei21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei21C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei21C.TabIndex = 93
        Me.txtNogyoKazei21C.TabStop = False
        Me.txtNogyoKazei21C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei21C.Value = Nothing
        '
        'Section22Label1
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance26.TextVAlignAsString = "Middle"
        Me.Section22Label1.Appearance = Appearance26
        Me.Section22Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section22Label1.JustifyFull = True
        Me.Section22Label1.JustifyPaddingLeft = 2
        Me.Section22Label1.JustifyPaddingRight = 2
        Me.Section22Label1.Location = New System.Drawing.Point(28, 665)
        Me.Section22Label1.Name = "lblNogyoKazei22x1"
        Me.Section22Label1.Size = New System.Drawing.Size(123, 40)
        Me.Section22Label1.TabIndex = 1094
        Me.Section22Label1.Text = "雇人費"
        '
        'Section22Label2
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.Section22Label2.Appearance = Appearance25
        Me.Section22Label2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Section22Label2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section22Label2.Location = New System.Drawing.Point(152, 665)
        Me.Section22Label2.Name = "lblNogyoKazei22x2"
        Me.Section22Label2.Size = New System.Drawing.Size(21, 40)
        Me.Section22Label2.TabIndex = 1095
        Me.Section22Label2.Text = "22"
        '
        'Section22TransparentLabel3
        '
        Me.Section22TransparentLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.Section22TransparentLabel3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Section22TransparentLabel3.IsEllipse = True
        Me.Section22TransparentLabel3.Location = New System.Drawing.Point(156, 679)
        Me.Section22TransparentLabel3.Name = "lblNogyoKazei22x3"
        Me.Section22TransparentLabel3.Size = New System.Drawing.Size(13, 13)
        Me.Section22TransparentLabel3.TabIndex = 1096
        Me.Section22TransparentLabel3.TabStop = False
        Me.Section22TransparentLabel3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtNogyoKazei22A
        '
        Me.txtNogyoKazei22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei22A.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei22A.Location = New System.Drawing.Point(176, 673)
        Me.txtNogyoKazei22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei22A.Name = "txtNogyoKazei22A"
        Me.txtNogyoKazei22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei22A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei22A.TabIndex = 96
        Me.txtNogyoKazei22A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei22A.Value = Nothing
        '
        'txtNogyoKazei20B
        '
        Me.txtNogyoKazei20B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei20B.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei20B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei20B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei20B.Location = New System.Drawing.Point(319, 591)
        Me.txtNogyoKazei20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei20B.Name = "txtNogyoKazei20B"
        Me.txtNogyoKazei20B.ReadOnly = True
        Me.txtNogyoKazei20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei20B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei20B.TabIndex = 90
        Me.txtNogyoKazei20B.TabStop = False
        Me.txtNogyoKazei20B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei20B.Value = Nothing
        '
        'Section23Label1
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance28.TextVAlignAsString = "Middle"
        Me.Section23Label1.Appearance = Appearance28
        Me.Section23Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section23Label1.JustifyFull = True
        Me.Section23Label1.JustifyPaddingLeft = 2
        Me.Section23Label1.JustifyPaddingRight = 2
        Me.Section23Label1.Location = New System.Drawing.Point(28, 706)
        Me.Section23Label1.Name = "lblNogyoKazei23x1"
        Me.Section23Label1.Size = New System.Drawing.Size(123, 40)
        Me.Section23Label1.TabIndex = 1102
        Me.Section23Label1.Text = "利子割引料"
        '
        'Section23Label2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.Section23Label2.Appearance = Appearance27
        Me.Section23Label2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Section23Label2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section23Label2.Location = New System.Drawing.Point(152, 706)
        Me.Section23Label2.Name = "lblNogyoKazei23x2"
        Me.Section23Label2.Size = New System.Drawing.Size(21, 40)
        Me.Section23Label2.TabIndex = 1103
        Me.Section23Label2.Text = "23"
        '
        'Section23TransparentLabel3
        '
        Me.Section23TransparentLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.Section23TransparentLabel3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Section23TransparentLabel3.IsEllipse = True
        Me.Section23TransparentLabel3.Location = New System.Drawing.Point(156, 720)
        Me.Section23TransparentLabel3.Name = "lblNogyoKazei23x3"
        Me.Section23TransparentLabel3.Size = New System.Drawing.Size(13, 13)
        Me.Section23TransparentLabel3.TabIndex = 1104
        Me.Section23TransparentLabel3.TabStop = False
        Me.Section23TransparentLabel3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtNogyoKazei23A
        '
        Me.txtNogyoKazei23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei23A.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei23A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei23A.Location = New System.Drawing.Point(176, 714)
        Me.txtNogyoKazei23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei23A.Name = "txtNogyoKazei23A"
        Me.txtNogyoKazei23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei23A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei23A.TabIndex = 101
        Me.txtNogyoKazei23A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei23A.Value = Nothing
        '
        'txtNogyoKazei24B
        '
        Me.txtNogyoKazei24B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei24B.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei24B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei24B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei24B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei24B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei24B.Location = New System.Drawing.Point(319, 755)
        Me.txtNogyoKazei24B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei24B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei24B.Name = "txtNogyoKazei24B"
        Me.txtNogyoKazei24B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei24B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei24B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei24B.TabIndex = 104

    End Sub

End Class
