Partial Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtFhyo5_3Kingaku19C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku19C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku19C.Location = New System.Drawing.Point(637, 297)
        Me.txtFhyo5_3Kingaku19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku19C.Name = "txtFhyo5_3Kingaku19C"
        Me.txtFhyo5_3Kingaku19C.ReadOnly = True
        Me.txtFhyo5_3Kingaku19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku19C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku19C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku19C.TabIndex = 90
        Me.txtFhyo5_3Kingaku19C.TabStop = False
        Me.txtFhyo5_3Kingaku19C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku19C.Value = Nothing
        '
        'txtFhyo5_3Kingaku19B
        '
        Me.txtFhyo5_3Kingaku19B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku19B.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku19B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku19B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku19B.Location = New System.Drawing.Point(421, 297)
        Me.txtFhyo5_3Kingaku19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku19B.Name = "txtFhyo5_3Kingaku19B"
        Me.txtFhyo5_3Kingaku19B.ReadOnly = True
        Me.txtFhyo5_3Kingaku19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku19B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku19B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku19B.TabIndex = 89
        Me.txtFhyo5_3Kingaku19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku19B.Value = Nothing
        '
        'txtFhyo5_3Kingaku19A
        '
        Me.txtFhyo5_3Kingaku19A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku19A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku19A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku19A.Location = New System.Drawing.Point(209, 297)
        Me.txtFhyo5_3Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku19A.Name = "txtFhyo5_3Kingaku19A"
        Me.txtFhyo5_3Kingaku19A.ReadOnly = True
        Me.txtFhyo5_3Kingaku19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku19A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku19A.TabIndex = 88
        Me.txtFhyo5_3Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku19A.Value = Nothing
        '
        'lblFhyo5_3Kingaku19No
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku19No.Appearance = appearance1
        Me.lblFhyo5_3Kingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku19No.Location = New System.Drawing.Point(158, 289)
        Me.lblFhyo5_3Kingaku19No.Name = "lblFhyo5_3Kingaku19No"
        Me.lblFhyo5_3Kingaku19No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku19No.TabIndex = 1792
        Me.lblFhyo5_3Kingaku19No.Text = "⑲"
        '
        'lblFhyo5_3Kingaku19x2
        '
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku19x2.Appearance = appearance53
        Me.lblFhyo5_3Kingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku19x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku19x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku19x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku19x2.Location = New System.Drawing.Point(25, 307)
        Me.lblFhyo5_3Kingaku19x2.Name = "lblFhyo5_3Kingaku19x2"
        Me.lblFhyo5_3Kingaku19x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku19x2.TabIndex = 1791
        Me.lblFhyo5_3Kingaku19x2.Text = "（不動産業）"
        '
        'lblFhyo5_3Kingaku19x1
        '
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku19x1.Appearance = appearance55
        Me.lblFhyo5_3Kingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku19x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku19x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku19x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku19x1.Location = New System.Drawing.Point(25, 289)
        Me.lblFhyo5_3Kingaku19x1.Name = "lblFhyo5_3Kingaku19x1"
        Me.lblFhyo5_3Kingaku19x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku19x1.TabIndex = 1790
        Me.lblFhyo5_3Kingaku19x1.Text = "第六種事業"
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine115.Location = New System.Drawing.Point(24, 288)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine115.TabIndex = 1789
        Me.JalnorexLine115.TabStop = False
        '
        'txtFhyo5_3Kingaku18B
        '
        Me.txtFhyo5_3Kingaku18B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku18B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku18B.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku18B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku18B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku18B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku18B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku18B.Location = New System.Drawing.Point(421, 256)
        Me.txtFhyo5_3Kingaku18B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku18B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku18B.Name = "txtFhyo5_3Kingaku18B"
        Me.txtFhyo5_3Kingaku18B.ReadOnly = True
        Me.txtFhyo5_3Kingaku18B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku18B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku18B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku18B.TabIndex = 85
        Me.txtFhyo5_3Kingaku18B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku18B.Value = Nothing
        '
        'txtFhyo5_3Kingaku18A
        '
        Me.txtFhyo5_3Kingaku18A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku18A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku18A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku18A.Location = New System.Drawing.Point(209, 256)
        Me.txtFhyo5_3Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku18A.Name = "txtFhyo5_3Kingaku18A"
        Me.txtFhyo5_3Kingaku18A.ReadOnly = True
        Me.txtFhyo5_3Kingaku18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku18A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku18A.TabIndex = 84
        Me.txtFhyo5_3Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku18A.Value = Nothing
        '
        'txtFhyo5_3Kingaku17B
        '
        Me.txtFhyo5_3Kingaku17B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku17B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku17B.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku17B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku17B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku17B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku17B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku17B.Location = New System.Drawing.Point(421, 215)
        Me.txtFhyo5_3Kingaku17B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku17B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku17B.Name = "txtFhyo5_3Kingaku17B"
        Me.txtFhyo5_3Kingaku17B.ReadOnly = True
        Me.txtFhyo5_3Kingaku17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku17B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku17B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku17B.TabIndex = 81
        Me.txtFhyo5_3Kingaku17B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku17B.Value = Nothing
        '
        'txtFhyo5_3Kingaku17A
        '
        Me.txtFhyo5_3Kingaku17A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku17A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku17A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku17A.Location = New System.Drawing.Point(209, 215)
        Me.txtFhyo5_3Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku17A.Name = "txtFhyo5_3Kingaku17A"
        Me.txtFhyo5_3Kingaku17A.ReadOnly = True
        Me.txtFhyo5_3Kingaku17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku17A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku17A.TabIndex = 80
        Me.txtFhyo5_3Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku17A.Value = Nothing
        '
        'txtFhyo5_3Kingaku16B
        '
        Me.txtFhyo5_3Kingaku16B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku16B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku16B.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku16B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku16B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku16B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku16B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku16B.Location = New System.Drawing.Point(421, 174)
        Me.txtFhyo5_3Kingaku16B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku16B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku16B.Name = "txtFhyo5_3Kingaku16B"
        Me.txtFhyo5_3Kingaku16B.ReadOnly = True
        Me.txtFhyo5_3Kingaku16B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku16B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku16B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku16B.TabIndex = 77
        Me.txtFhyo5_3Kingaku16B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku16B.Value = Nothing
        '
        'txtFhyo5_3Kingaku16A
        '
        Me.txtFhyo5_3Kingaku16A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku16A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku16A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku16A.Location = New System.Drawing.Point(209, 174)
        Me.txtFhyo5_3Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku16A.Name = "txtFhyo5_3Kingaku16A"
        Me.txtFhyo5_3Kingaku16A.ReadOnly = True
        Me.txtFhyo5_3Kingaku16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku16A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku16A.TabIndex = 76
        Me.txtFhyo5_3Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku16A.Value = Nothing
        '
        'txtFhyo5_3Kingaku15B
        '
        Me.txtFhyo5_3Kingaku15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku15B.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku15B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku15B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku15B.Location = New System.Drawing.Point(421, 133)
        Me.txtFhyo5_3Kingaku15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku15B.Name = "txtFhyo5_3Kingaku15B"
        Me.txtFhyo5_3Kingaku15B.ReadOnly = True
        Me.txtFhyo5_3Kingaku15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku15B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku15B.TabIndex = 73
        Me.txtFhyo5_3Kingaku15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku15B.Value = Nothing
        '
        'txtFhyo5_3Kingaku15A
        '
        Me.txtFhyo5_3Kingaku15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku15A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku15A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku15A.Location = New System.Drawing.Point(209, 133)
        Me.txtFhyo5_3Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku15A.Name = "txtFhyo5_3Kingaku15A"
        Me.txtFhyo5_3Kingaku15A.ReadOnly = True
        Me.txtFhyo5_3Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku15A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku15A.TabIndex = 72
        Me.txtFhyo5_3Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku15A.Value = Nothing
        '
        'lblSub3x2Yen1
        '
        Me.lblSub3x2Yen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2Yen1.Location = New System.Drawing.Point(377, 45)
        Me.lblSub3x2Yen1.Name = "lblSub3x2Yen1"
        Me.lblSub3x2Yen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x2Yen1.TabIndex = 1788
        Me.lblSub3x2Yen1.Text = "円"
        '
        'lblSub3x2Yen2
        '
        Me.lblSub3x2Yen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2Yen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2Yen2.Location = New System.Drawing.Point(591, 45)
        Me.lblSub3x2Yen2.Name = "lblSub3x2Yen2"
        Me.lblSub3x2Yen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x2Yen2.TabIndex = 1787
        Me.lblSub3x2Yen2.Text = "円"
        '
        'lblSub3x2Yen3
        '
        Me.lblSub3x2Yen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x2Yen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2Yen3.Location = New System.Drawing.Point(806, 45)
        Me.lblSub3x2Yen3.Name = "lblSub3x2Yen3"
        Me.lblSub3x2Yen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x2Yen3.TabIndex = 1786
        Me.lblSub3x2Yen3.Text = "円"
        '
        'txtFhyo5_3Kingaku14B
        '
        Me.txtFhyo5_3Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.SelectAll
        Me.txtFhyo5_3Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku14B.Location = New System.Drawing.Point(421, 92)
        Me.txtFhyo5_3Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku14B.Name = "txtFhyo5_3Kingaku14B"
        Me.txtFhyo5_3Kingaku14B.ReadOnly = True
        Me.txtFhyo5_3Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku14B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku14B.TabIndex = 69
        Me.txtFhyo5_3Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku14B.Value = Nothing
        '
        'txtFhyo5_3Kingaku14A
        '
        Me.txtFhyo5_3Kingaku14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

    Friend WithEvents txtFhyo5_3Kingaku19C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku19B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku19A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo5_3Kingaku19No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku19x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_3Kingaku19x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine115 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo5_3Kingaku18B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku18A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku17B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku17A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku16B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku16A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku15B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku15A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblSub3x2Yen1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSub3x2Yen2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSub3x2Yen3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_3Kingaku14B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_3Kingaku14A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

End Class
