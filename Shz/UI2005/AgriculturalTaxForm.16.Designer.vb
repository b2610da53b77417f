Partial Class frmShz10PerKazeiNogyo
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNogyoKazei12B
        '
        Me.txtNogyoKazei12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei12B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12B.TabIndex = 61
        Me.txtNogyoKazei12B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei12B.Value = Nothing
        '
        'txtNogyoKazei12A
        '
        Me.txtNogyoKazei12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12A.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12A.Location = New System.Drawing.Point(176, 633)
        Me.txtNogyoKazei12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei12A.Name = "txtNogyoKazei12A"
        Me.txtNogyoKazei12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei12A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12A.TabIndex = 60
        Me.txtNogyoKazei12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei12A.Value = Nothing
        '
        'lblNogyoKazei12x2
        '
        appearance125.TextHAlignAsString = "Center"
        appearance125.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei12x2.Appearance = appearance125
        Me.lblNogyoKazei12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei12x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei12x2.Location = New System.Drawing.Point(152, 625)
        Me.lblNogyoKazei12x2.Name = "lblNogyoKazei12x2"
        Me.lblNogyoKazei12x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei12x2.TabIndex = 1020
        Me.lblNogyoKazei12x2.Text = "⑫"
        '
        'lblNogyoKazei12x1
        '
        appearance126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance126.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei12x1.Appearance = appearance126
        Me.lblNogyoKazei12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei12x1.JustifyFull = True
        Me.lblNogyoKazei12x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei12x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei12x1.Location = New System.Drawing.Point(28, 625)
        Me.lblNogyoKazei12x1.Name = "lblNogyoKazei12x1"
        Me.lblNogyoKazei12x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei12x1.TabIndex = 1019
        Me.lblNogyoKazei12x1.Text = "飼料費"
        '
        'txtNogyoKazei11E
        '
        Me.txtNogyoKazei11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei11E.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei11E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11E.Location = New System.Drawing.Point(748, 592)
        Me.txtNogyoKazei11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei11E.Name = "txtNogyoKazei11E"
        Me.txtNogyoKazei11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei11E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11E.TabIndex = 58
        Me.txtNogyoKazei11E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei11E.Value = Nothing
        '
        'txtNogyoKazei11D
        '
        Me.txtNogyoKazei11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei11D.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei11D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11D.Location = New System.Drawing.Point(606, 592)
        Me.txtNogyoKazei11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei11D.Name = "txtNogyoKazei11D"
        Me.txtNogyoKazei11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei11D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11D.TabIndex = 57
        Me.txtNogyoKazei11D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei11D.Value = Nothing
        '
        'txtNogyoKazei11C
        '
        Me.txtNogyoKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei11C.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei11C.Location = New System.Drawing.Point(462, 592)
        Me.txtNogyoKazei11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei11C.Name = "txtNogyoKazei11C"
        Me.txtNogyoKazei11C.ReadOnly = True
        Me.txtNogyoKazei11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei11C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11C.TabIndex = 56
        Me.txtNogyoKazei11C.TabStop = False
        Me.txtNogyoKazei11C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei11C.Value = Nothing
        '
        'txtNogyoKazei11B
        '
        Me.txtNogyoKazei11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei11B.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei11B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11B.Location = New System.Drawing.Point(319, 592)
        Me.txtNogyoKazei11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei11B.Name = "txtNogyoKazei11B"
        Me.txtNogyoKazei11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei11B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11B.TabIndex = 55
        Me.txtNogyoKazei11B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei11B.Value = Nothing
        '
        'txtNogyoKazei11A
        '
        Me.txtNogyoKazei11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei11A.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei11A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei11A.Location = New System.Drawing.Point(176, 592)
        Me.txtNogyoKazei11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei11A.Name = "txtNogyoKazei11A"
        Me.txtNogyoKazei11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei11A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei11A.TabIndex = 54
        Me.txtNogyoKazei11A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei11A.Value = Nothing
        '
        'lblNogyoKazei11x2
        '
        appearance137.TextHAlignAsString = "Center"
        appearance137.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei11x2.Appearance = appearance137
        Me.lblNogyoKazei11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei11x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei11x2.Location = New System.Drawing.Point(152, 584)
        Me.lblNogyoKazei11x2.Name = "lblNogyoKazei11x2"
        Me.lblNogyoKazei11x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei11x2.TabIndex = 1013
        Me.lblNogyoKazei11x2.Text = "⑪"
        '
        'lblNogyoKazei11x1
        '
        appearance138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance138.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei11x1.Appearance = appearance138
        Me.lblNogyoKazei11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei11x1.JustifyFull = True
        Me.lblNogyoKazei11x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei11x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei11x1.Location = New System.Drawing.Point(28, 584)
        Me.lblNogyoKazei11x1.Name = "lblNogyoKazei11x1"
        Me.lblNogyoKazei11x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei11x1.TabIndex = 1012
        Me.lblNogyoKazei11x1.Text = "肥料費"
        '
        'txtNogyoKazei10E
        '
        Me.txtNogyoKazei10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei10E.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei10E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10E.Location = New System.Drawing.Point(748, 551)
        Me.txtNogyoKazei10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei10E.Name = "txtNogyoKazei10E"
        Me.txtNogyoKazei10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei10E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei10E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10E.TabIndex = 52
        Me.txtNogyoKazei10E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei10E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei10E.Value = Nothing
        '
        'txtNogyoKazei10D
        '
        Me.txtNogyoKazei10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei10D.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei10D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10D.Location = New System.Drawing.Point(606, 551)
        Me.txtNogyoKazei10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei10D.Name = "txtNogyoKazei10D"
        Me.txtNogyoKazei10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei10D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10D.TabIndex = 51
        Me.txtNogyoKazei10D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei10D.Value = Nothing
        '
        'txtNogyoKazei10C
        '
        Me.txtNogyoKazei10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei10C.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei10C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei10C.Location = New System.Drawing.Point(462, 551)
        Me.txtNogyoKazei10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei10C.Name = "txtNogyoKazei10C"
        Me.txtNogyoKazei10C.ReadOnly = True
        Me.txtNogyoKazei10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei10C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10C.TabIndex = 50
        Me.txtNogyoKazei10C.TabStop = False
        Me.txtNogyoKazei10C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei10C.Value = Nothing
        '
        'txtNogyoKazei10A
        '
        Me.txtNogyoKazei10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei10A.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei10A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10A.Location = New System.Drawing.Point(176, 551)
        Me.txtNogyoKazei10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei10A.Name = "txtNogyoKazei10A"
        Me.txtNogyoKazei10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei10A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10A.TabIndex = 48
        Me.txtNogyoKazei10A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei10A.Value = Nothing
        '
        'lblNogyoKazei10x2
        '
        appearance139.TextHAlignAsString = "Center"
        appearance139.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei10x2.Appearance = appearance139
        Me.lblNogyoKazei10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei10x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei10x2.Location = New System.Drawing.Point(152, 543)
        Me.lblNogyoKazei10x2.Name = "lblNogyoKazei10x2"
        Me.lblNogyoKazei10x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei10x2.TabIndex = 1006
        Me.lblNogyoKazei10x2.Text = "⑩"
        '
        'lblNogyoKazei10x1
        '
        appearance140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance140.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei10x1.Appearance = appearance140
        Me.lblNogyoKazei10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei10x1.JustifyFull = True
        Me.lblNogyoKazei10x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei10x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei10x1.Location = New System.Drawing.Point(28, 543)
        Me.lblNogyoKazei10x1.Name = "lblNogyoKazei10x1"
        Me.lblNogyoKazei10x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei10x1.TabIndex = 1005
        Me.lblNogyoKazei10x1.Text = "素畜費"
        '
        'txtNogyoKazei9E
        '
        Me.txtNogyoKazei9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9E.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9E.Location = New System.Drawing.Point(748, 510)
        Me.txtNogyoKazei9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9E.Name = "txtNogyoKazei9E"
        Me.txtNogyoKazei9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei9E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9E.TabIndex = 46
        Me.txtNogyoKazei9E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei9E.Value = Nothing
        '
        'txtNogyoKazei9D
        '
        Me.txtNogyoKazei9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9D.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9D.Location = New System.Drawing.Point(606, 510)
        Me.txtNogyoKazei9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9D.Name = "txtNogyoKazei9D"
        Me.txtNogyoKazei9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei9D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9D.TabIndex = 45
        Me.txtNogyoKazei9D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei9D.Value = Nothing
        '
        'txtNogyoKazei9C
        '
        Me.txtNogyoKazei9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9C.ClearAction = GrapeCity.Win.Input.ClearAction.EntireText
        Me.txtNogyoKazei9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei9C.Location = New System.Drawing.Point(462, 510)
        Me.txtNogyoKazei9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})

    End Sub

End Class
