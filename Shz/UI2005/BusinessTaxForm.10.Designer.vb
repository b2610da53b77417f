Partial Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance473 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance474 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance475 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance476 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance477 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance478 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance479 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance480 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'BusinessTaxLabel22x2
        '
        Appearance473.TextHAlignAsString = "Center"
        Appearance473.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel22x2.Appearance = Appearance473
        Me.BusinessTaxLabel22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel22x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel22x2.Location = New System.Drawing.Point(152, 915)
        Me.BusinessTaxLabel22x2.Name = "lblJigyoKazei22x2"
        Me.BusinessTaxLabel22x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel22x2.TabIndex = 1095
        Me.BusinessTaxLabel22x2.Text = "22"
        '
        'BusinessTaxLabel22x1
        '
        Appearance474.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance474.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel22x1.Appearance = Appearance474
        Me.BusinessTaxLabel22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel22x1.JustifyFull = True
        Me.BusinessTaxLabel22x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel22x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel22x1.Location = New System.Drawing.Point(28, 915)
        Me.BusinessTaxLabel22x1.Name = "lblJigyoKazei22x1"
        Me.BusinessTaxLabel22x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel22x1.TabIndex = 1094
        Me.BusinessTaxLabel22x1.Text = "利子割引料"
        '
        'txtJigyoKazei21C
        '
        Me.txtJigyoKazei21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei21C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtJigyoKazei21C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei21C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei21C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei21C.Location = New System.Drawing.Point(462, 882)
        Me.txtJigyoKazei21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei21C.Name = "txtJigyoKazei21C"
        Me.txtJigyoKazei21C.ReadOnly = True
        Me.txtJigyoKazei21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei21C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei21C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei21C.TabIndex = 85
        Me.txtJigyoKazei21C.TabStop = False
        Me.txtJigyoKazei21C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei21C.Value = Nothing
        '
        'BusinessTaxAmount21B
        '
        Me.BusinessTaxAmount21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount21B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.BusinessTaxAmount21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount21B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount21B.Location = New System.Drawing.Point(319, 882)
        Me.BusinessTaxAmount21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount21B.Name = "txtJigyoKazei21B"
        Me.BusinessTaxAmount21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount21B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount21B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount21B.TabIndex = 84
        Me.BusinessTaxAmount21B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount21B.Value = Nothing
        '
        'BusinessTaxAmount21A
        '
        Me.BusinessTaxAmount21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount21A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.BusinessTaxAmount21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount21A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount21A.Location = New System.Drawing.Point(176, 882)
        Me.BusinessTaxAmount21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount21A.Name = "txtJigyoKazei21A"
        Me.BusinessTaxAmount21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount21A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount21A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount21A.TabIndex = 83
        Me.BusinessTaxAmount21A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount21A.Value = Nothing
        '
        'BusinessTaxLabel21x3
        '
        Me.BusinessTaxLabel21x3.BackColor = System.Drawing.SystemColors.Control
        Me.BusinessTaxLabel21x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BusinessTaxLabel21x3.IsEllipse = True
        Me.BusinessTaxLabel21x3.Location = New System.Drawing.Point(156, 888)
        Me.BusinessTaxLabel21x3.Name = "lblJigyoKazei21x3"
        Me.BusinessTaxLabel21x3.Size = New System.Drawing.Size(13, 13)
        Me.BusinessTaxLabel21x3.TabIndex = 1088
        Me.BusinessTaxLabel21x3.TabStop = False
        Me.BusinessTaxLabel21x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'BusinessTaxLabel21x2
        '
        Appearance475.TextHAlignAsString = "Center"
        Appearance475.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel21x2.Appearance = Appearance475
        Me.BusinessTaxLabel21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel21x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel21x2.Location = New System.Drawing.Point(152, 874)
        Me.BusinessTaxLabel21x2.Name = "lblJigyoKazei21x2"
        Me.BusinessTaxLabel21x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel21x2.TabIndex = 1087
        Me.BusinessTaxLabel21x2.Text = "21"
        '
        'BusinessTaxLabel21x1
        '
        Appearance476.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance476.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel21x1.Appearance = Appearance476
        Me.BusinessTaxLabel21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel21x1.JustifyFull = True
        Me.BusinessTaxLabel21x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel21x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel21x1.Location = New System.Drawing.Point(28, 874)
        Me.BusinessTaxLabel21x1.Name = "lblJigyoKazei21x1"
        Me.BusinessTaxLabel21x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel21x1.TabIndex = 1086
        Me.BusinessTaxLabel21x1.Text = "外注工賃"
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(27, 1037)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine66.TabIndex = 1085
        Me.JalnorexLine66.TabStop = False
        '
        'txtJigyoKazei20C
        '
        Me.txtJigyoKazei20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei20C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtJigyoKazei20C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei20C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei20C.Location = New System.Drawing.Point(462, 841)
        Me.txtJigyoKazei20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei20C.Name = "txtJigyoKazei20C"
        Me.txtJigyoKazei20C.ReadOnly = True
        Me.txtJigyoKazei20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei20C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei20C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei20C.TabIndex = 80
        Me.txtJigyoKazei20C.TabStop = False
        Me.txtJigyoKazei20C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei20C.Value = Nothing
        '
        'BusinessTaxAmount20B
        '
        Me.BusinessTaxAmount20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount20B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.BusinessTaxAmount20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount20B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount20B.Location = New System.Drawing.Point(319, 841)
        Me.BusinessTaxAmount20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount20B.Name = "txtJigyoKazei20B"
        Me.BusinessTaxAmount20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount20B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount20B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount20B.TabIndex = 79
        Me.BusinessTaxAmount20B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount20B.Value = Nothing
        '
        'BusinessTaxAmount20A
        '
        Me.BusinessTaxAmount20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount20A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.BusinessTaxAmount20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount20A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount20A.Location = New System.Drawing.Point(176, 841)
        Me.BusinessTaxAmount20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount20A.Name = "txtJigyoKazei20A"
        Me.BusinessTaxAmount20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount20A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount20A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount20A.TabIndex = 78
        Me.BusinessTaxAmount20A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount20A.Value = Nothing
        '
        'BusinessTaxLabel20x2
        '
        Appearance477.TextHAlignAsString = "Center"
        Appearance477.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel20x2.Appearance = Appearance477
        Me.BusinessTaxLabel20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel20x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel20x2.Location = New System.Drawing.Point(152, 833)
        Me.BusinessTaxLabel20x2.Name = "lblJigyoKazei20x2"
        Me.BusinessTaxLabel20x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel20x2.TabIndex = 1076
        Me.BusinessTaxLabel20x2.Text = "⑳"
        '
        'BusinessTaxLabel20x1
        '
        Appearance478.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance478.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel20x1.Appearance = Appearance478
        Me.BusinessTaxLabel20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel20x1.JustifyFull = True
        Me.BusinessTaxLabel20x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel20x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel20x1.Location = New System.Drawing.Point(28, 833)
        Me.BusinessTaxLabel20x1.Name = "lblJigyoKazei20x1"
        Me.BusinessTaxLabel20x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel20x1.TabIndex = 1075
        Me.BusinessTaxLabel20x1.Text = "給料賃金"
        '
        'txtJigyoKazei19E
        '
        Me.txtJigyoKazei19E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtJigyoKazei19E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19E.Location = New System.Drawing.Point(748, 800)
        Me.txtJigyoKazei19E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19E.Name = "txtJigyoKazei19E"
        Me.txtJigyoKazei19E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei19E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei19E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19E.TabIndex = 75
        Me.txtJigyoKazei19E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei19E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei19E.Value = Nothing
        '
        'txtJigyoKazei19D
        '
        Me.txtJigyoKazei19D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtJigyoKazei19D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei19D.Location = New System.Drawing.Point(606, 800)
        Me.txtJigyoKazei19D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19D.Name = "txtJigyoKazei19D"
        Me.txtJigyoKazei19D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei19D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei19D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19D.TabIndex = 74
        Me.txtJigyoKazei19D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei19D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei19D.Value = Nothing
        '
        'txtJigyoKazei19C
        '
        Me.txtJigyoKazei19C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei19C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei19C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtJigyoKazei19C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei19C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei19C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei19C.Location = New System.Drawing.Point(462, 800)
        Me.txtJigyoKazei19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei19C.Name = "txtJigyoKazei19C"
        Me.txtJigyoKazei19C.ReadOnly = True
        Me.txtJigyoKazei19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei19C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei19C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei19C.TabIndex = 73
        Me.txtJigyoKazei19C.TabStop = False
        Me.txtJigyoKazei19C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei19C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei19C.Value = Nothing
        '
        'BusinessTaxAmount19B
        '
        Me.BusinessTaxAmount19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount19B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.BusinessTaxAmount19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount19B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount19B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount19B.Location = New System.Drawing.Point(319, 800)
        Me.BusinessTaxAmount19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount19B.Name = "txtJigyoKazei19B"
        Me.BusinessTaxAmount19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount19B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount19B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount19B.TabIndex = 72
        Me.BusinessTaxAmount19B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount19B.Value = Nothing
        '
        'BusinessTaxAmount19A
        '
        Me.BusinessTaxAmount19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount19A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.BusinessTaxAmount19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount19A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount19A.Location = New System.Drawing.Point(176, 800)
        Me.BusinessTaxAmount19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount19A.Name = "txtJigyoKazei19A"
        Me.BusinessTaxAmount19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount19A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount19A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonDisplay.Auto, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount19A.TabIndex = 71
        Me.BusinessTaxAmount19A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount19A.Value = Nothing
        '
        'BusinessTaxLabel19x2
        '
        Appearance479.TextHAlignAsString = "Center"
        Appearance479.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel19x2.Appearance = Appearance479
        Me.BusinessTaxLabel19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel19x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel19x2.Location = New System.Drawing.Point(152, 792)
        Me.BusinessTaxLabel19x2.Name = "lblJigyoKazei19x2"
        Me.BusinessTaxLabel19x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel19x2.TabIndex = 1069
        Me.BusinessTaxLabel19x2.Text = "⑲"
        '
        'BusinessTaxLabel19x1
        '
        Appearance480.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance480.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel19x1.Appearance = Appearance480
        Me.BusinessTaxLabel19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel19x1.JustifyFull = True
        Me.BusinessTaxLabel19x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel19x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel19x1.Location = New System.Drawing.Point(28, 792)
        Me.BusinessTaxLabel19x1.Name = "lblJigyoKazei19x1"
        Me.BusinessTaxLabel19x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel19x1.TabIndex = 1068
        Me.BusinessTaxLabel19x1.Text = "福利厚生費"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine62.Location = New System.Drawing.Point(746, 751)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine62.TabIndex = 1067
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine61.Location = New System.Drawing.Point(604, 751)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(140, 40)
        Me.JalnorexLine61.TabIndex = 1066
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine60.Location = New System.Drawing.Point(460, 751)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine60.TabIndex = 1065
        Me.JalnorexLine60.TabStop = False
        '
        'BusinessTaxAmount18B
        '
        Me.BusinessTaxAmount18B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

    Friend WithEvents BusinessTaxLabel22x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents BusinessTaxLabel22x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKazei21C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxAmount21B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxAmount21A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxLabel21x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents BusinessTaxLabel21x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents BusinessTaxLabel21x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine66 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtJigyoKazei20C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxAmount20B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxAmount20A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxLabel20x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents BusinessTaxLabel20x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKazei19E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei19D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei19C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxAmount19B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxAmount19A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents BusinessTaxLabel19x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents BusinessTaxLabel19x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine62 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents BusinessTaxAmount18B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

End Class
