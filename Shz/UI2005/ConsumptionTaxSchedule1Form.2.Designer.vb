Partial Class frmShzV272Fuhyo1
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo1Kingaku5C
        '
        Me.txtFhyo1Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5C.Location = New System.Drawing.Point(503, 252)
        Me.txtFhyo1Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5C.Name = "txtFhyo1Kingaku5C"
        Me.txtFhyo1Kingaku5C.ReadOnly = True
        Me.txtFhyo1Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5C.TabIndex = 24
        Me.txtFhyo1Kingaku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5C.Value = Nothing
        '
        'txtFhyo1Kingaku5B
        '
        Me.txtFhyo1Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5B.Location = New System.Drawing.Point(342, 252)
        Me.txtFhyo1Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5B.Name = "txtFhyo1Kingaku5B"
        Me.txtFhyo1Kingaku5B.ReadOnly = True
        Me.txtFhyo1Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5B.TabIndex = 23
        Me.txtFhyo1Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5B.Value = Nothing
        '
        'txtFhyo1Kingaku5A
        '
        Me.txtFhyo1Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5A.Location = New System.Drawing.Point(181, 252)
        Me.txtFhyo1Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5A.Name = "txtFhyo1Kingaku5A"
        Me.txtFhyo1Kingaku5A.ReadOnly = True
        Me.txtFhyo1Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5A.TabIndex = 22
        Me.txtFhyo1Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5A.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Black_V_Dot
        Me.JalnorexLine56.Location = New System.Drawing.Point(340, 82)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(160, 39)
        Me.JalnorexLine56.TabIndex = 914
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Black_V_Dot
        Me.JalnorexLine55.Location = New System.Drawing.Point(179, 82)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(160, 39)
        Me.JalnorexLine55.TabIndex = 913
        Me.JalnorexLine55.TabStop = False
        '
        'txtFhyo1Kingaku1_2C
        '
        Me.txtFhyo1Kingaku1_2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1_2C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku1_2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku1_2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1_2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku1_2C.Location = New System.Drawing.Point(503, 90)
        Me.txtFhyo1Kingaku1_2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1_2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1_2C.Name = "txtFhyo1Kingaku1_2C"
        Me.txtFhyo1Kingaku1_2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku1_2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku1_2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_2C.TabIndex = 8
        Me.txtFhyo1Kingaku1_2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1_2C.Value = Nothing
        '
        'txtFhyo1Kingaku1_1A
        '
        Me.txtFhyo1Kingaku1_1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1_1A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku1_1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku1_1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1_1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku1_1A.Location = New System.Drawing.Point(182, 49)
        Me.txtFhyo1Kingaku1_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1_1A.Name = "txtFhyo1Kingaku1_1A"
        Me.txtFhyo1Kingaku1_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku1_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku1_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1A.TabIndex = 4
        Me.txtFhyo1Kingaku1_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1_1A.Value = Nothing
        '
        'lblFhyo1Kingaku1_2No
        '
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku1_2No.Appearance = Appearance167
        Me.lblFhyo1Kingaku1_2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku1_2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1_2No.Location = New System.Drawing.Point(159, 84)
        Me.lblFhyo1Kingaku1_2No.Name = "lblFhyo1Kingaku1_2No"
        Me.lblFhyo1Kingaku1_2No.Size = New System.Drawing.Size(19, 37)
        Me.lblFhyo1Kingaku1_2No.TabIndex = 910
        Me.lblFhyo1Kingaku1_2No.Text = "①❘2"
        '
        'lblFhyo1Kingaku1_1No
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku1_1No.Appearance = Appearance168
        Me.lblFhyo1Kingaku1_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku1_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1_1No.Location = New System.Drawing.Point(159, 43)
        Me.lblFhyo1Kingaku1_1No.Name = "lblFhyo1Kingaku1_1No"
        Me.lblFhyo1Kingaku1_1No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo1Kingaku1_1No.TabIndex = 909
        Me.lblFhyo1Kingaku1_1No.Text = "①❘1"
        '
        'lblFhyo1Kingaku1_22
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku1_22.Appearance = Appearance169
        Me.lblFhyo1Kingaku1_22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku1_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1_22.JustifyFull = True
        Me.lblFhyo1Kingaku1_22.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku1_22.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku1_22.Location = New System.Drawing.Point(24, 104)
        Me.lblFhyo1Kingaku1_22.Name = "lblFhyo1Kingaku1_22"
        Me.lblFhyo1Kingaku1_22.Size = New System.Drawing.Size(131, 15)
        Me.lblFhyo1Kingaku1_22.TabIndex = 908
        Me.lblFhyo1Kingaku1_22.Text = "係る支払対価の額"
        '
        'lblFhyo1Kingaku1_21
        '
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku1_21.Appearance = Appearance170
        Me.lblFhyo1Kingaku1_21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku1_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1_21.JustifyFull = True
        Me.lblFhyo1Kingaku1_21.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku1_21.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku1_21.Location = New System.Drawing.Point(25, 82)
        Me.lblFhyo1Kingaku1_21.Name = "lblFhyo1Kingaku1_21"
        Me.lblFhyo1Kingaku1_21.Size = New System.Drawing.Size(131, 21)
        Me.lblFhyo1Kingaku1_21.TabIndex = 907
        Me.lblFhyo1Kingaku1_21.Text = "特定課税仕入れに"
        '
        'lblFhyo1Kingaku1_12
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku1_12.Appearance = Appearance171
        Me.lblFhyo1Kingaku1_12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku1_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1_12.JustifyFull = True
        Me.lblFhyo1Kingaku1_12.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku1_12.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku1_12.Location = New System.Drawing.Point(24, 64)
        Me.lblFhyo1Kingaku1_12.Name = "lblFhyo1Kingaku1_12"
        Me.lblFhyo1Kingaku1_12.Size = New System.Drawing.Size(131, 15)
        Me.lblFhyo1Kingaku1_12.TabIndex = 906
        Me.lblFhyo1Kingaku1_12.Text = "の対価の額"
        '
        'lblFhyo1Kingaku1Uchiwake
        '
        Me.lblFhyo1Kingaku1Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku1Uchiwake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo1Kingaku1Uchiwake.IsVertical = True
        Me.lblFhyo1Kingaku1Uchiwake.Location = New System.Drawing.Point(2, 42)
        Me.lblFhyo1Kingaku1Uchiwake.Name = "lblFhyo1Kingaku1Uchiwake"
        Me.lblFhyo1Kingaku1Uchiwake.Size = New System.Drawing.Size(17, 79)
        Me.lblFhyo1Kingaku1Uchiwake.TabIndex = 905
        Me.lblFhyo1Kingaku1Uchiwake.TabStop = False
        Me.lblFhyo1Kingaku1Uchiwake.Text = "①の内訳"
        Me.lblFhyo1Kingaku1Uchiwake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Black_V
        Me.JalnorexLine54.Location = New System.Drawing.Point(23, 41)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine54.TabIndex = 904
        Me.JalnorexLine54.TabStop = False
        '
        'txtFhyo1Kingaku2D
        '
        Me.txtFhyo1Kingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2D.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku2D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2D.Location = New System.Drawing.Point(665, 129)
        Me.txtFhyo1Kingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2D.Name = "txtFhyo1Kingaku2D"
        Me.txtFhyo1Kingaku2D.ReadOnly = True
        Me.txtFhyo1Kingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2D.TabIndex = 13
        Me.txtFhyo1Kingaku2D.TabStop = False
        Me.txtFhyo1Kingaku2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku2D.Value = Nothing
        '
        'txtFhyo1Kingaku2C
        '
        Me.txtFhyo1Kingaku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2C.Location = New System.Drawing.Point(504, 129)
        Me.txtFhyo1Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2C.Name = "txtFhyo1Kingaku2C"
        Me.txtFhyo1Kingaku2C.ReadOnly = True
        Me.txtFhyo1Kingaku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2C.TabIndex = 12
        Me.txtFhyo1Kingaku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku2C.Value = Nothing
        '
        'txtFhyo1Kingaku2B
        '
        Me.txtFhyo1Kingaku2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2B.Location = New System.Drawing.Point(343, 129)
        Me.txtFhyo1Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2B.Name = "txtFhyo1Kingaku2B"
        Me.txtFhyo1Kingaku2B.ReadOnly = True
        Me.txtFhyo1Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2B.TabIndex = 11
        Me.txtFhyo1Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku2B.Value = Nothing
        '
        'txtFhyo1Kingaku2A
        '
        Me.txtFhyo1Kingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku2A.Location = New System.Drawing.Point(182, 129)
        Me.txtFhyo1Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku2A.Name = "txtFhyo1Kingaku2A"
        Me.txtFhyo1Kingaku2A.ReadOnly = True
        Me.txtFhyo1Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku2A.TabIndex = 10
        Me.txtFhyo1Kingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku2A.Value = Nothing
        '
        'lblFhyo1Kingaku2No
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku2No.Appearance = Appearance172
        Me.lblFhyo1Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku2No.Location = New System.Drawing.Point(159, 124)
        Me.lblFhyo1Kingaku2No.Name = "lblFhyo1Kingaku2No"
        Me.lblFhyo1Kingaku2No.Size = New System.Drawing.Size(18, 35)
        Me.lblFhyo1Kingaku2No.TabIndex = 903
        Me.lblFhyo1Kingaku2No.Text = "②"
        '
        'lblFhyo1Kingaku2
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku2.Appearance = Appearance173
        Me.lblFhyo1Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku2.JustifyFull = True
        Me.lblFhyo1Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku2.Location = New System.Drawing.Point(3, 124)
        Me.lblFhyo1Kingaku2.Name = "lblFhyo1Kingaku2"
        Me.lblFhyo1Kingaku2.Size = New System.Drawing.Size(154, 35)
        Me.lblFhyo1Kingaku2.TabIndex = 902
        Me.lblFhyo1Kingaku2.Text = "消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Black_H
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 121)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 901
        Me.JalnorexLine53.TabStop = False
        '
        'txtFhyo1Kingaku1_2D
        '
        Me.txtFhyo1Kingaku1_2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1_2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1_2D.ClearAction = GrapeCity.Win.Input.ClearAction.BlankInReadOnly
        Me.txtFhyo1Kingaku1_2D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1_2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1_2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_2D.Location = New System.Drawing.Point(665, 90)
        Me.txtFhyo1Kingaku1_2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1_2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1_2D.Name = "txtFhyo1Kingaku1_2D"
        Me.txtFhyo1Kingaku1_2D.ReadOnly = True
        Me.txtFhyo1Kingaku1_2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku1_2D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku1_2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_2D.TabIndex = 9
        Me.txtFhyo1Kingaku1_2D.TabStop = False
        Me.txtFhyo1Kingaku1_2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1_2D.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Line_Black_H
        Me.JalnorexLine52.Location = New System.Drawing.Point(24, 81)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine52.TabIndex = 894
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo1Kingaku5_22
        '
        Appearance285.TextHAlignAsString = "Center"
        Appearance285.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku5_22.Appearance = Appearance285
        Me.lblFhyo1Kingaku5_22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5_22.JustifyFull = True
        Me.lblFhyo1Kingaku5_22.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku5_22.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku5_22.Location = New System.Drawing.Point(71, 340)
        Me.lblFhyo1Kingaku5_22.Name = "lblFhyo1Kingaku5_22"
        Me.lblFhyo1Kingaku5_22.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1Kingaku5_22.TabIndex = 889
        Me.lblFhyo1Kingaku5_22.Text = "れの返還等対"
        '
        'lblFhyo1Kingaku5_23
        '
        Appearance286.TextHAlignAsString = "Center"
        Appearance286.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku5_23.Appearance = Appearance286
        Me.lblFhyo1Kingaku5_23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku5_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5_23.JustifyFull = True
        Me.lblFhyo1Kingaku5_23.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku5_23.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku5_23.Location = New System.Drawing.Point(0, 0)
        Me.lblFhyo1Kingaku5_23.Name = "lblFhyo1Kingaku5_23"
        Me.lblFhyo1Kingaku5_23.Size = New System.Drawing.Size(85, 15)
        Me.lblFhyo1Kingaku5_23.TabIndex = 888
        Me.lblFhyo1Kingaku5_23.Text = "係る課税仕入"

    End Sub

End Class
