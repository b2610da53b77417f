Partial Public Class frmShzV272KazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine67.Location = New System.Drawing.Point(380, 429)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine67.TabIndex = 1037
        Me.JalnorexLine67.TabStop = False
        '
        'txtFudosanKazei12A
        '
        Me.txtFudosanKazei12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei12A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei12A.Location = New System.Drawing.Point(219, 439)
        Me.txtFudosanKazei12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei12A.Name = "txtFudosanKazei12A"
        Me.txtFudosanKazei12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei12A.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12A.TabIndex = 32
        Me.txtFudosanKazei12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei12A.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine68.Location = New System.Drawing.Point(217, 429)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine68.TabIndex = 1035
        Me.JalnorexLine68.TabStop = False
        '
        'txtFudosanKazei11C
        '
        Me.txtFudosanKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11C.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei11C.Location = New System.Drawing.Point(545, 400)
        Me.txtFudosanKazei11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11C.Name = "txtFudosanKazei11C"
        Me.txtFudosanKazei11C.ReadOnly = True
        Me.txtFudosanKazei11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei11C.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11C.TabIndex = 30
        Me.txtFudosanKazei11C.TabStop = False
        Me.txtFudosanKazei11C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11C.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine65.Location = New System.Drawing.Point(543, 390)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine65.TabIndex = 1033
        Me.JalnorexLine65.TabStop = False
        '
        'txtFudosanKazei11B
        '
        Me.txtFudosanKazei11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11B.Location = New System.Drawing.Point(382, 400)
        Me.txtFudosanKazei11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11B.Name = "txtFudosanKazei11B"
        Me.txtFudosanKazei11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei11B.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11B.TabIndex = 29
        Me.txtFudosanKazei11B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11B.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine64.Location = New System.Drawing.Point(380, 390)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine64.TabIndex = 1031
        Me.JalnorexLine64.TabStop = False
        '
        'txtFudosanKazei11A
        '
        Me.txtFudosanKazei11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei11A.Location = New System.Drawing.Point(219, 400)
        Me.txtFudosanKazei11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11A.Name = "txtFudosanKazei11A"
        Me.txtFudosanKazei11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei11A.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11A.TabIndex = 28
        Me.txtFudosanKazei11A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11A.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine63.Location = New System.Drawing.Point(217, 390)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine63.TabIndex = 1029
        Me.JalnorexLine63.TabStop = False
        '
        'txtFudosanKazei9B
        '
        Me.txtFudosanKazei9B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei9B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei9B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei9B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei9B.Location = New System.Drawing.Point(382, 322)
        Me.txtFudosanKazei9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei9B.Name = "txtFudosanKazei9B"
        Me.txtFudosanKazei9B.ReadOnly = True
        Me.txtFudosanKazei9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei9B.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9B.TabIndex = 24
        Me.txtFudosanKazei9B.TabStop = False
        Me.txtFudosanKazei9B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei9B.Value = Nothing
        '
        'txtFudosanKazei9A
        '
        Me.txtFudosanKazei9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei9A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei9A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei9A.Location = New System.Drawing.Point(219, 322)
        Me.txtFudosanKazei9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei9A.Name = "txtFudosanKazei9A"
        Me.txtFudosanKazei9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei9A.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei9A.TabIndex = 23
        Me.txtFudosanKazei9A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei9A.Value = Nothing
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine61.Location = New System.Drawing.Point(380, 312)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine61.TabIndex = 1024
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine62.Location = New System.Drawing.Point(217, 312)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine62.TabIndex = 1023
        Me.JalnorexLine62.TabStop = False
        '
        'txtFudosanKazei5C
        '
        Me.txtFudosanKazei5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5C.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5C.Location = New System.Drawing.Point(545, 166)
        Me.txtFudosanKazei5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5C.Name = "txtFudosanKazei5C"
        Me.txtFudosanKazei5C.ReadOnly = True
        Me.txtFudosanKazei5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei5C.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.TabIndex = 16
        Me.txtFudosanKazei5C.TabStop = False
        Me.txtFudosanKazei5C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5C.Value = Nothing
        '
        'txtFudosanKazei5B
        '
        Me.txtFudosanKazei5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.Location = New System.Drawing.Point(382, 166)
        Me.txtFudosanKazei5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5B.Name = "txtFudosanKazei5B"
        Me.txtFudosanKazei5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei5B.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.TabIndex = 15
        Me.txtFudosanKazei5B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5B.Value = Nothing
        '
        'txtFudosanKazei5A
        '
        Me.txtFudosanKazei5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFudosanKazei5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5A.Location = New System.Drawing.Point(219, 166)
        Me.txtFudosanKazei5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5A.Name = "txtFudosanKazei5A"
        Me.txtFudosanKazei5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SetMaxValue, GrapeCity.Win.Input.KeyActions.SetMinValue, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Empty, GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFudosanKazei5A.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.OnEdit, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5A.TabIndex = 14
        Me.txtFudosanKazei5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5A.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine59.Location = New System.Drawing.Point(543, 156)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine59.TabIndex = 1019
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine58.Location = New System.Drawing.Point(380, 156)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine58.TabIndex = 1018
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LINE_RIGHT_BOTTOM
        Me.JalnorexLine57.Location = New System.Drawing.Point(217, 156)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine57.TabIndex = 1017
        Me.JalnorexLine57.TabStop = False
        '
        'lblKeihiTotal
        '
        appearance75.BorderColor = System.Drawing.Color.Black
        appearance75.TextHAlignAsString = "Center"
        appearance75.TextVAlignAsString = "Middle"
        Me.lblKeihiTotal.Appearance = appearance75
        Me.lblKeihiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihiTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihiTotal.Location = New System.Drawing.Point(35, 507)
        Me.lblKeihiTotal.Name = "lblKeihiTotal"
        Me.lblKeihiTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeihiTotal.Size = New System.Drawing.Size(150, 40)
        Me.lblKeihiTotal.TabIndex = 1009
        Me.lblKeihiTotal.Text = "計"
        '
        'lblFudosanKazei14No
        '
        appearance76.BorderColor = System.Drawing.Color.Black
        appearance76.TextHAlignAsString = "Center"
        appearance76.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei14No.Appearance = appearance76
        Me.lblFudosanKazei14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei14No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei14No.Location = New System.Drawing.Point(184, 507)
        Me.lblFudosanKazei14No.Name = "lblFudosanKazei14No"
        Me.lblFudosanKazei14No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei14No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei14No.TabIndex = 947
        Me.lblFudosanKazei14No.Text = "⑭"
        '
        'lblFudosanKazei13No
        '
        appearance77.BorderColor = System.Drawing.Color.Black
        appearance77.TextHAlignAsString = "Center"
        appearance77.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei13No.Appearance = appearance77
        Me.lblFudosanKazei13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei13No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei13No.Location = New System.Drawing.Point(184, 468)
        Me.lblFudosanKazei13No.Name = "lblFudosanKazei13No"
        Me.lblFudosanKazei13No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei13No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei13No.TabIndex = 946
        Me.lblFudosanKazei13No.Text = "⑬"
        '
        'RealEstateTaxRowNo12Label
        '
        appearance78.BorderColor = System.Drawing.Color.Black
        appearance78.TextHAlignAsString = "Center"
        appearance78.TextVAlignAsString = "Middle"
        Me.RealEstateTaxRowNo12Label.Appearance = appearance78
        Me.RealEstateTaxRowNo12Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RealEstateTaxRowNo12Label.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RealEstateTaxRowNo12Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RealEstateTaxRowNo12Label.Location = New System.Drawing.Point(184, 429)
        Me.RealEstateTaxRowNo12Label.Name = "lblNo12"
        Me.RealEstateTaxRowNo12Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RealEstateTaxRowNo12Label.Size = New System.Drawing.Size(34, 40)
        Me.RealEstateTaxRowNo12Label.TabIndex = 944
        Me.RealEstateTaxRowNo12Label.Text = "⑫"
        '
        'lblFudosanKazei11No
        '
        appearance79.BorderColor = System.Drawing.Color.Black
        appearance79.TextHAlignAsString = "Center"
        appearance79.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei11No.Appearance = appearance79
        Me.lblFudosanKazei11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei11No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei11No.Location = New System.Drawing.Point(184, 390)
        Me.lblFudosanKazei11No.Name = "lblFudosanKazei11No"
        Me.lblFudosanKazei11No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei11No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei11No.TabIndex = 938
        Me.lblFudosanKazei11No.Text = "⑪"
        '
        'lblFudosanKazei10No
        '
        appearance80.BorderColor = System.Drawing.Color.Black
        appearance80.TextHAlignAsString = "Center"
        appearance80.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei10No.Appearance = appearance80
        Me.lblFudosanKazei10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei10No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei10No.Location = New System.Drawing.Point(184, 351)
        Me.lblFudosanKazei10No.Name = "lblFudosanKazei10No"
        Me.lblFudosanKazei10No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei10No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei10No.TabIndex = 942
        Me.lblFudosanKazei10No.Text = "⑩"
        '
        'lblFudosanKazei9No
        '
        appearance81.BorderColor = System.Drawing.Color.Black
        appearance81.TextHAlignAsString = "Center"
        appearance81.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei9No.Appearance = appearance81
        Me.lblFudosanKazei9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei9No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei9No.Location = New System.Drawing.Point(184, 312)
        Me.lblFudosanKazei9No.Name = "lblFudosanKazei9No"
        Me.lblFudosanKazei9No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei9No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei9No.TabIndex = 940
        Me.lblFudosanKazei9No.Text = "⑨"
        '
        'lblFudosanKazei8No
        '
        appearance82.BorderColor = System.Drawing.Color.Black
        appearance82.TextHAlignAsString = "Center"
        appearance82.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei8No.Appearance = appearance82
        Me.lblFudosanKazei8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei8No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei8No.Location = New System.Drawing.Point(184, 273)
        Me.lblFudosanKazei8No.Name = "lblFudosanKazei8No"
        Me.lblFudosanKazei8No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei8No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei8No.TabIndex = 938
        Me.lblFudosanKazei8No.Text = "⑧"
        '
        'lblHitsuyoKeihi
        '
        appearance83.BorderColor = System.Drawing.Color.Black
        appearance83.TextHAlignAsString = "Center"
        appearance83.TextVAlignAsString = "Middle"
        Me.lblHitsuyoKeihi.Appearance = appearance83
        Me.lblHitsuyoKeihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHitsuyoKeihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid

    End Sub
#End Region

End Class
