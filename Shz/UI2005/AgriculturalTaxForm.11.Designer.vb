Partial Public Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtNogyoKazei28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei28A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28A.TabIndex = 137
        Me.txtNogyoKazei28A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei28A.Value = Nothing
        '
        'lblNogyoKazei28x2
        '
        Me.lblNogyoKazei28x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei28x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei28x2.IsEllipse = True
        Me.lblNogyoKazei28x2.Location = New System.Drawing.Point(156, 1295)
        Me.lblNogyoKazei28x2.Name = "lblNogyoKazei28x2"
        Me.lblNogyoKazei28x2.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei28x2.TabIndex = 1151
        Me.lblNogyoKazei28x2.TabStop = False
        Me.lblNogyoKazei28x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei28x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei28x1.Appearance = Appearance5
        Me.lblNogyoKazei28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei28x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei28x1.Location = New System.Drawing.Point(152, 1281)
        Me.lblNogyoKazei28x1.Name = "lblNogyoKazei28x1"
        Me.lblNogyoKazei28x1.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei28x1.TabIndex = 1150
        Me.lblNogyoKazei28x1.Text = "28"
        '
        'txtNogyoKazeiName28
        '
        Me.txtNogyoKazeiName28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiName28.HighlightText = True
        Me.txtNogyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName28.Location = New System.Drawing.Point(30, 1289)
        Me.txtNogyoKazeiName28.MaxLength = 16
        Me.txtNogyoKazeiName28.Name = "txtNogyoKazeiName28"
        Me.txtNogyoKazeiName28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazeiName28.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName28.TabIndex = 136
        Me.txtNogyoKazeiName28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazeiName28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNogyoKazei27E
        '
        Me.txtNogyoKazei27E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27E.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei27E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27E.Location = New System.Drawing.Point(748, 1249)
        Me.txtNogyoKazei27E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27E.Name = "txtNogyoKazei27E"
        Me.txtNogyoKazei27E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei27E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27E.TabIndex = 134
        Me.txtNogyoKazei27E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei27E.Value = Nothing
        '
        'txtNogyoKazei27D
        '
        Me.txtNogyoKazei27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27D.Location = New System.Drawing.Point(606, 1249)
        Me.txtNogyoKazei27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27D.Name = "txtNogyoKazei27D"
        Me.txtNogyoKazei27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei27D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27D.TabIndex = 133
        Me.txtNogyoKazei27D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei27D.Value = Nothing
        '
        'txtNogyoKazei27C
        '
        Me.txtNogyoKazei27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei27C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei27C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei27C.Location = New System.Drawing.Point(462, 1249)
        Me.txtNogyoKazei27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27C.Name = "txtNogyoKazei27C"
        Me.txtNogyoKazei27C.ReadOnly = True
        Me.txtNogyoKazei27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei27C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27C.TabIndex = 132
        Me.txtNogyoKazei27C.TabStop = False
        Me.txtNogyoKazei27C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei27C.Value = Nothing
        '
        'txtNogyoKazei27B
        '
        Me.txtNogyoKazei27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27B.Location = New System.Drawing.Point(319, 1249)
        Me.txtNogyoKazei27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27B.Name = "txtNogyoKazei27B"
        Me.txtNogyoKazei27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei27B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27B.TabIndex = 131
        Me.txtNogyoKazei27B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei27B.Value = Nothing
        '
        'txtNogyoKazei27A
        '
        Me.txtNogyoKazei27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27A.Location = New System.Drawing.Point(176, 1249)
        Me.txtNogyoKazei27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27A.Name = "txtNogyoKazei27A"
        Me.txtNogyoKazei27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei27A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27A.TabIndex = 130
        Me.txtNogyoKazei27A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei27A.Value = Nothing
        '
        'lblNogyoKazei27x2
        '
        Me.lblNogyoKazei27x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei27x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei27x2.IsEllipse = True
        Me.lblNogyoKazei27x2.Location = New System.Drawing.Point(156, 1254)
        Me.lblNogyoKazei27x2.Name = "lblNogyoKazei27x2"
        Me.lblNogyoKazei27x2.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei27x2.TabIndex = 1143
        Me.lblNogyoKazei27x2.TabStop = False
        Me.lblNogyoKazei27x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei27x1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei27x1.Appearance = Appearance13
        Me.lblNogyoKazei27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei27x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei27x1.Location = New System.Drawing.Point(152, 1240)
        Me.lblNogyoKazei27x1.Name = "lblNogyoKazei27x1"
        Me.lblNogyoKazei27x1.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei27x1.TabIndex = 1142
        Me.lblNogyoKazei27x1.Text = "27"
        '
        'txtNogyoKazeiName27
        '
        Me.txtNogyoKazeiName27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiName27.HighlightText = True
        Me.txtNogyoKazeiName27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName27.Location = New System.Drawing.Point(30, 1249)
        Me.txtNogyoKazeiName27.MaxLength = 16
        Me.txtNogyoKazeiName27.Name = "txtNogyoKazeiName27"
        Me.txtNogyoKazeiName27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazeiName27.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName27.TabIndex = 129
        Me.txtNogyoKazeiName27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazeiName27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNogyoKazei26B
        '
        Me.txtNogyoKazei26B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei26B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei26B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei26B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei26B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei26B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei26B.Location = New System.Drawing.Point(319, 1207)
        Me.txtNogyoKazei26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei26B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei26B.Name = "txtNogyoKazei26B"
        Me.txtNogyoKazei26B.ReadOnly = True
        Me.txtNogyoKazei26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei26B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei26B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26B.TabIndex = 128
        Me.txtNogyoKazei26B.TabStop = False
        Me.txtNogyoKazei26B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei26B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei26B.Value = Nothing
        '
        'txtNogyoKazei26A
        '
        Me.txtNogyoKazei26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei26A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei26A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei26A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei26A.Location = New System.Drawing.Point(176, 1207)
        Me.txtNogyoKazei26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei26A.Name = "txtNogyoKazei26A"
        Me.txtNogyoKazei26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei26A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26A.TabIndex = 127
        Me.txtNogyoKazei26A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei26A.Value = Nothing
        '
        'lblNogyoKazei26x3
        '
        Me.lblNogyoKazei26x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei26x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei26x3.IsEllipse = True
        Me.lblNogyoKazei26x3.Location = New System.Drawing.Point(156, 1213)
        Me.lblNogyoKazei26x3.Name = "lblNogyoKazei26x3"
        Me.lblNogyoKazei26x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei26x3.TabIndex = 1135
        Me.lblNogyoKazei26x3.TabStop = False
        Me.lblNogyoKazei26x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei26x2
        '
        Appearance145.TextHAlignAsString = "Center"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei26x2.Appearance = Appearance145
        Me.lblNogyoKazei26x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei26x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei26x2.Location = New System.Drawing.Point(152, 1199)
        Me.lblNogyoKazei26x2.Name = "lblNogyoKazei26x2"
        Me.lblNogyoKazei26x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei26x2.TabIndex = 1134
        Me.lblNogyoKazei26x2.Text = "26"
        '
        'txtNogyoKazei25E
        '
        Me.txtNogyoKazei25E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei25E.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei25E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei25E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25E.Location = New System.Drawing.Point(748, 1166)
        Me.txtNogyoKazei25E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei25E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei25E.Name = "txtNogyoKazei25E"
        Me.txtNogyoKazei25E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei25E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei25E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25E.TabIndex = 125
        Me.txtNogyoKazei25E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei25E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei25E.Value = Nothing
        '
        'txtNogyoKazei25D
        '
        Me.txtNogyoKazei25D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei25D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei25D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei25D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25D.Location = New System.Drawing.Point(606, 1166)
        Me.txtNogyoKazei25D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei25D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei25D.Name = "txtNogyoKazei25D"
        Me.txtNogyoKazei25D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei25D.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei25D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25D.TabIndex = 124
        Me.txtNogyoKazei25D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei25D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei25D.Value = Nothing
        '
        'txtNogyoKazei25C
        '
        Me.txtNogyoKazei25C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei25C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei25C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei25C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei25C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei25C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei25C.Location = New System.Drawing.Point(462, 1166)
        Me.txtNogyoKazei25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei25C.Name = "txtNogyoKazei25C"
        Me.txtNogyoKazei25C.ReadOnly = True
        Me.txtNogyoKazei25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei25C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei25C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25C.TabIndex = 123
        Me.txtNogyoKazei25C.TabStop = False
        Me.txtNogyoKazei25C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei25C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei25C.Value = Nothing
        '
        'txtNogyoKazei25B
        '
        Me.txtNogyoKazei25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei25B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei25B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25B.Location = New System.Drawing.Point(319, 1166)
        Me.txtNogyoKazei25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei25B.Name = "txtNogyoKazei25B"
        Me.txtNogyoKazei25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei25B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25B.TabIndex = 122
        Me.txtNogyoKazei25B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei25B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei25B.Value = Nothing
        '
        'txtNogyoKazei25A
        '
        Me.txtNogyoKazei25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei25A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNogyoKazei25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei25A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei25A.Location = New System.Drawing.Point(176, 1166)
        Me.txtNogyoKazei25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei25A.Name = "txtNogyoKazei25A"
    End Sub

End Class
