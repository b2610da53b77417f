Partial Public Class frmShz8PerKazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtJigyoKazei27B
        '
        Me.txtJigyoKazei27B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei27B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei27A
        '
        Me.txtJigyoKazei27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei27A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei27A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei27A, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27A.Location = New System.Drawing.Point(176, 1141)
        Me.txtJigyoKazei27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27A.Name = "txtJigyoKazei27A"
        Me.txtJigyoKazei27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei27A.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei27A, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27A.TabIndex = 98
        Me.txtJigyoKazei27A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei27A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblJigyoKazei27x2
        '
        Me.lblJigyoKazei27x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei27x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei27x2.IsEllipse = True
        Me.lblJigyoKazei27x2.Location = New System.Drawing.Point(156, 1147)
        Me.lblJigyoKazei27x2.Name = "lblJigyoKazei27x2"
        Me.lblJigyoKazei27x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei27x2.TabIndex = 1143
        Me.lblJigyoKazei27x2.TabStop = False
        Me.lblJigyoKazei27x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei27x1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei27x1.Appearance = Appearance1
        Me.lblJigyoKazei27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei27x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei27x1.Location = New System.Drawing.Point(152, 1133)
        Me.lblJigyoKazei27x1.Name = "lblJigyoKazei27x1"
        Me.lblJigyoKazei27x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei27x1.TabIndex = 1142
        Me.lblJigyoKazei27x1.Text = "27"
        '
        'txtJigyoKazeiName27
        '
        Me.txtJigyoKazeiName27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName27.HighlightText = True
        Me.txtJigyoKazeiName27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName27.Location = New System.Drawing.Point(30, 1141)
        Me.txtJigyoKazeiName27.MaxLength = 16
        Me.txtJigyoKazeiName27.Name = "txtJigyoKazeiName27"
        Me.txtJigyoKazeiName27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName27.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName27.TabIndex = 97
        Me.txtJigyoKazeiName27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei26E
        '
        Me.txtJigyoKazei26E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei26E, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei26E, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei26E, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26E.Location = New System.Drawing.Point(748, 1100)
        Me.txtJigyoKazei26E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26E.Name = "txtJigyoKazei26E"
        Me.txtJigyoKazei26E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei26E.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei26E, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26E.TabIndex = 96
        Me.txtJigyoKazei26E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei26E, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei26D
        '
        Me.txtJigyoKazei26D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei26D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei26D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei26D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26D.Location = New System.Drawing.Point(605, 1100)
        Me.txtJigyoKazei26D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26D.Name = "txtJigyoKazei26D"
        Me.txtJigyoKazei26D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei26D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei26D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26D.TabIndex = 95
        Me.txtJigyoKazei26D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei26D, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei26C
        '
        Me.txtJigyoKazei26C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei26C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei26C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtJigyoKazei26C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtJigyoKazei26C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtJigyoKazei26C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei26C.Location = New System.Drawing.Point(462, 1100)
        Me.txtJigyoKazei26C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26C.Name = "txtJigyoKazei26C"
        Me.txtJigyoKazei26C.ReadOnly = True
        Me.txtJigyoKazei26C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei26C.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei26C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26C.TabIndex = 94
        Me.txtJigyoKazei26C.TabStop = False
        Me.txtJigyoKazei26C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei26C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei26B
        '
        Me.txtJigyoKazei26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei26B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei26B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei26B, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26B.Location = New System.Drawing.Point(319, 1100)
        Me.txtJigyoKazei26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26B.Name = "txtJigyoKazei26B"
        Me.txtJigyoKazei26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei26B.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei26B, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26B.TabIndex = 93
        Me.txtJigyoKazei26B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei26B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei26A
        '
        Me.txtJigyoKazei26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei26A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei26A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei26A, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26A.Location = New System.Drawing.Point(176, 1100)
        Me.txtJigyoKazei26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26A.Name = "txtJigyoKazei26A"
        Me.txtJigyoKazei26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei26A.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei26A, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26A.TabIndex = 92
        Me.txtJigyoKazei26A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei26A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblJigyoKazei26x2
        '
        Me.lblJigyoKazei26x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei26x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei26x2.IsEllipse = True
        Me.lblJigyoKazei26x2.Location = New System.Drawing.Point(156, 1106)
        Me.lblJigyoKazei26x2.Name = "lblJigyoKazei26x2"
        Me.lblJigyoKazei26x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei26x2.TabIndex = 1135
        Me.lblJigyoKazei26x2.TabStop = False
        Me.lblJigyoKazei26x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei26x1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei26x1.Appearance = Appearance2
        Me.lblJigyoKazei26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei26x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei26x1.Location = New System.Drawing.Point(152, 1092)
        Me.lblJigyoKazei26x1.Name = "lblJigyoKazei26x1"
        Me.lblJigyoKazei26x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei26x1.TabIndex = 1134
        Me.lblJigyoKazei26x1.Text = "26"
        '
        'txtJigyoKazeiName26
        '
        Me.txtJigyoKazeiName26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName26.HighlightText = True
        Me.txtJigyoKazeiName26.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName26.Location = New System.Drawing.Point(30, 1100)
        Me.txtJigyoKazeiName26.MaxLength = 16
        Me.txtJigyoKazeiName26.Name = "txtJigyoKazeiName26"
        Me.txtJigyoKazeiName26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName26.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName26.TabIndex = 91
        Me.txtJigyoKazeiName26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei25E
        '
        Me.txtJigyoKazei25E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei25E, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei25E, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei25E, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25E.Location = New System.Drawing.Point(748, 1059)
        Me.txtJigyoKazei25E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25E.Name = "txtJigyoKazei25E"
        Me.txtJigyoKazei25E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei25E.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei25E, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25E.TabIndex = 90
        Me.txtJigyoKazei25E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei25E, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei25D
        '
        Me.txtJigyoKazei25D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei25D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei25D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei25D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25D.Location = New System.Drawing.Point(605, 1059)
        Me.txtJigyoKazei25D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25D.Name = "txtJigyoKazei25D"
        Me.txtJigyoKazei25D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei25D.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei25D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25D.TabIndex = 89
        Me.txtJigyoKazei25D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei25D, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei25C
        '
        Me.txtJigyoKazei25C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei25C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtJigyoKazei25C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtJigyoKazei25C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtJigyoKazei25C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei25C.Location = New System.Drawing.Point(462, 1059)
        Me.txtJigyoKazei25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25C.Name = "txtJigyoKazei25C"
        Me.txtJigyoKazei25C.ReadOnly = True
        Me.txtJigyoKazei25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei25C.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei25C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25C.TabIndex = 88
        Me.txtJigyoKazei25C.TabStop = False
        Me.txtJigyoKazei25C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei25C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei25B
        '
        Me.txtJigyoKazei25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei25B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei25B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei25B, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25B.Location = New System.Drawing.Point(319, 1059)
        Me.txtJigyoKazei25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25B.Name = "txtJigyoKazei25B"
        Me.txtJigyoKazei25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei25B.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei25B, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25B.TabIndex = 87
        Me.txtJigyoKazei25B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei25B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei25A
        '
        Me.txtJigyoKazei25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtJigyoKazei25A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        CType(Me.txtJigyoKazei25A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtJigyoKazei25A, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25A.Location = New System.Drawing.Point(176, 1059)
        Me.txtJigyoKazei25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25A.Name = "txtJigyoKazei25A"
        Me.txtJigyoKazei25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei25A.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtJigyoKazei25A, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25A.TabIndex = 86
        Me.txtJigyoKazei25A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei25A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblJigyoKazei25x2
        '
        Me.lblJigyoKazei25x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei25x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei25x2.IsEllipse = True
        Me.lblJigyoKazei25x2.Location = New System.Drawing.Point(156, 1065)
        Me.lblJigyoKazei25x2.Name = "lblJigyoKazei25x2"
        Me.lblJigyoKazei25x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei25x2.TabIndex = 1127
        Me.lblJigyoKazei25x2.TabStop = False
        Me.lblJigyoKazei25x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei25x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei25x1.Appearance = Appearance3
        Me.lblJigyoKazei25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei25x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei25x1.Location = New System.Drawing.Point(152, 1051)
        Me.lblJigyoKazei25x1.Name = "lblJigyoKazei25x1"
        Me.lblJigyoKazei25x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei25x1.TabIndex = 1126
        Me.lblJigyoKazei25x1.Text = "25"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine80.LineWidth = 2
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 1378)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine80.TabIndex = 1125
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine79.Location = New System.Drawing.Point(27, 1337)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine79.TabIndex = 1124
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine78.Location = New System.Drawing.Point(27, 1296)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine78.TabIndex = 1123
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(27, 1255)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine77.TabIndex = 1122
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine76.Location = New System.Drawing.Point(27, 1214)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine76.TabIndex = 1121
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.Location = New System.Drawing.Point(27, 1173)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine75.TabIndex = 1120
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine74.Location = New System.Drawing.Point(27, 1132)
    End Sub

End Class
