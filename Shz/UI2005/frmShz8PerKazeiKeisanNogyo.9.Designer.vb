Partial Public Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtNogyoKazei22C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei22C.Name = "txtNogyoKazei22C"
        Me.txtNogyoKazei22C.ReadOnly = True
        Me.txtNogyoKazei22C.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei22C.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei22C.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei22C.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei22C.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei22C.Spin.FirstDelay = 1
        Me.txtNogyoKazei22C.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei22C.TabIndex = 91
        Me.txtNogyoKazei22C.TabStop = False
        Me.txtNogyoKazei22C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei22C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei22C.Value = Nothing
        '
        'txtNogyoKazei22B
        '
        Me.txtNogyoKazei22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei22B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei22B.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei22B.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei22B.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei22B.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei22B.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei22B.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei22B.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei22B.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei22B.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei22B.Format.ZeroFormat = ""
        Me.txtNogyoKazei22B.Location = New System.Drawing.Point(319, 1017)
        Me.txtNogyoKazei22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei22B.Name = "txtNogyoKazei22B"
        Me.txtNogyoKazei22B.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei22B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei22B.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei22B.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei22B.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei22B.Spin.FirstDelay = 1
        Me.txtNogyoKazei22B.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei22B.TabIndex = 90
        Me.txtNogyoKazei22B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei22B.Value = Nothing
        '
        'txtNogyoKazei20A
        '
        Me.txtNogyoKazei20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei20A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei20A.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei20A.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei20A.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei20A.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei20A.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei20A.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei20A.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei20A.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei20A.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei20A.Format.ZeroFormat = ""
        Me.txtNogyoKazei20A.Location = New System.Drawing.Point(176, 935)
        Me.txtNogyoKazei20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei20A.Name = "txtNogyoKazei20A"
        Me.txtNogyoKazei20A.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei20A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei20A.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei20A.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei20A.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei20A.Spin.FirstDelay = 1
        Me.txtNogyoKazei20A.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei20A.TabIndex = 82
        Me.txtNogyoKazei20A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei20A.Value = Nothing
        '
        'lblNogyoKazei20x2
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei20x2.Appearance = Appearance37
        Me.lblNogyoKazei20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei20x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei20x2.Location = New System.Drawing.Point(152, 927)
        Me.lblNogyoKazei20x2.Name = "lblNogyoKazei20x2"
        Me.lblNogyoKazei20x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei20x2.TabIndex = 1076
        Me.lblNogyoKazei20x2.Text = "⑳"
        '
        'lblNogyoKazei20x1
        '
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei20x1.Appearance = Appearance38
        Me.lblNogyoKazei20x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei20x1.JustifyFull = True
        Me.lblNogyoKazei20x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei20x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei20x1.Location = New System.Drawing.Point(28, 927)
        Me.lblNogyoKazei20x1.Name = "lblNogyoKazei20x1"
        Me.lblNogyoKazei20x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei20x1.TabIndex = 1075
        Me.lblNogyoKazei20x1.Text = "減価償却費"
        '
        'txtNogyoKazei19B
        '
        Me.txtNogyoKazei19B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei19B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei19B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei19B.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei19B.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei19B.DisplayFormat.ZeroFormat = "0"
        Me.txtNogyoKazei19B.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei19B.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei19B.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei19B.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei19B.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei19B.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei19B.Format.ZeroFormat = "0"
        Me.txtNogyoKazei19B.Location = New System.Drawing.Point(319, 894)
        Me.txtNogyoKazei19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei19B.Name = "txtNogyoKazei19B"
        Me.txtNogyoKazei19B.ReadOnly = True
        Me.txtNogyoKazei19B.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei19B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei19B.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei19B.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei19B.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei19B.Spin.FirstDelay = 1
        Me.txtNogyoKazei19B.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei19B.TabIndex = 81
        Me.txtNogyoKazei19B.TabStop = False
        Me.txtNogyoKazei19B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei19B.Value = Nothing
        '
        'txtNogyoKazei19A
        '
        Me.txtNogyoKazei19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei19A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei19A.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei19A.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei19A.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei19A.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei19A.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei19A.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei19A.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei19A.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei19A.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei19A.Format.ZeroFormat = ""
        Me.txtNogyoKazei19A.Location = New System.Drawing.Point(176, 894)
        Me.txtNogyoKazei19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei19A.Name = "txtNogyoKazei19A"
        Me.txtNogyoKazei19A.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei19A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei19A.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei19A.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei19A.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei19A.Spin.FirstDelay = 1
        Me.txtNogyoKazei19A.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei19A.TabIndex = 80
        Me.txtNogyoKazei19A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei19A.Value = Nothing
        '
        'lblNogyoKazei19x2
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei19x2.Appearance = Appearance35
        Me.lblNogyoKazei19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei19x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei19x2.Location = New System.Drawing.Point(152, 886)
        Me.lblNogyoKazei19x2.Name = "lblNogyoKazei19x2"
        Me.lblNogyoKazei19x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei19x2.TabIndex = 1069
        Me.lblNogyoKazei19x2.Text = "⑲"
        '
        'lblNogyoKazei19x1
        '
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei19x1.Appearance = Appearance36
        Me.lblNogyoKazei19x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei19x1.JustifyFull = True
        Me.lblNogyoKazei19x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei19x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei19x1.Location = New System.Drawing.Point(28, 886)
        Me.lblNogyoKazei19x1.Name = "lblNogyoKazei19x1"
        Me.lblNogyoKazei19x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei19x1.TabIndex = 1068
        Me.lblNogyoKazei19x1.Text = "農業共済掛金"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.SlantLeftTop
        Me.JalnorexLine60.Location = New System.Drawing.Point(317, 845)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine60.TabIndex = 1065
        Me.JalnorexLine60.TabStop = False
        '
        'txtNogyoKazei18C
        '
        Me.txtNogyoKazei18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei18C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18C.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei18C.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei18C.DisplayFormat.ZeroFormat = "0"
        Me.txtNogyoKazei18C.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei18C.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei18C.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei18C.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18C.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei18C.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei18C.Format.ZeroFormat = "0"
        Me.txtNogyoKazei18C.Location = New System.Drawing.Point(462, 853)
        Me.txtNogyoKazei18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18C.Name = "txtNogyoKazei18C"
        Me.txtNogyoKazei18C.ReadOnly = True
        Me.txtNogyoKazei18C.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei18C.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei18C.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei18C.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei18C.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei18C.Spin.FirstDelay = 1
        Me.txtNogyoKazei18C.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei18C.TabIndex = 77
        Me.txtNogyoKazei18C.TabStop = False
        Me.txtNogyoKazei18C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei18C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei18C.Value = Nothing
        '
        'txtNogyoKazei18A
        '
        Me.txtNogyoKazei18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei18A.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei18A.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei18A.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei18A.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei18A.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei18A.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei18A.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18A.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei18A.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei18A.Format.ZeroFormat = ""
        Me.txtNogyoKazei18A.Location = New System.Drawing.Point(176, 853)
        Me.txtNogyoKazei18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18A.Name = "txtNogyoKazei18A"
        Me.txtNogyoKazei18A.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei18A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei18A.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei18A.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei18A.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei18A.Spin.FirstDelay = 1
        Me.txtNogyoKazei18A.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei18A.TabIndex = 76
        Me.txtNogyoKazei18A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei18A.Value = Nothing
        '
        'lblNogyoKazei18x2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei18x2.Appearance = Appearance33
        Me.lblNogyoKazei18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei18x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei18x2.Location = New System.Drawing.Point(152, 845)
        Me.lblNogyoKazei18x2.Name = "lblNogyoKazei18x2"
        Me.lblNogyoKazei18x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei18x2.TabIndex = 1062
        Me.lblNogyoKazei18x2.Text = "⑱"
        '
        'lblNogyoKazei18x1
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei18x1.Appearance = Appearance34
        Me.lblNogyoKazei18x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei18x1.JustifyFull = True
        Me.lblNogyoKazei18x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei18x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei18x1.Location = New System.Drawing.Point(28, 845)
        Me.lblNogyoKazei18x1.Name = "lblNogyoKazei18x1"
        Me.lblNogyoKazei18x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei18x1.TabIndex = 1061
        Me.lblNogyoKazei18x1.Text = "作業用衣料費"
        '
        'txtNogyoKazei17E
        '
        Me.txtNogyoKazei17E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17E.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei17E.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17E.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17E.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei17E.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei17E.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17E.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei17E.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei17E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17E.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17E.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17E.Format.ZeroFormat = ""
        Me.txtNogyoKazei17E.Location = New System.Drawing.Point(748, 812)
        Me.txtNogyoKazei17E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17E.Name = "txtNogyoKazei17E"
        Me.txtNogyoKazei17E.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei17E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17E.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei17E.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17E.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei17E.Spin.FirstDelay = 1
        Me.txtNogyoKazei17E.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei17E.TabIndex = 75
        Me.txtNogyoKazei17E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei17E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei17E.Value = Nothing
        '
        'txtNogyoKazei17D
        '
        Me.txtNogyoKazei17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17D.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei17D.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17D.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17D.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei17D.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei17D.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17D.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei17D.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17D.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17D.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17D.Format.ZeroFormat = ""
        Me.txtNogyoKazei17D.Location = New System.Drawing.Point(605, 812)
        Me.txtNogyoKazei17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17D.Name = "txtNogyoKazei17D"
        Me.txtNogyoKazei17D.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei17D.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17D.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei17D.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17D.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei17D.Spin.FirstDelay = 1
        Me.txtNogyoKazei17D.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei17D.TabIndex = 74
        Me.txtNogyoKazei17D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei17D.Value = Nothing
        '
        'txtNogyoKazei17C
        '
        Me.txtNogyoKazei17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei17C.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17C.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17C.DisplayFormat.ZeroFormat = "0"
        Me.txtNogyoKazei17C.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei17C.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17C.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei17C.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17C.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17C.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17C.Format.ZeroFormat = "0"
        Me.txtNogyoKazei17C.Location = New System.Drawing.Point(462, 812)
        Me.txtNogyoKazei17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17C.Name = "txtNogyoKazei17C"
        Me.txtNogyoKazei17C.ReadOnly = True
        Me.txtNogyoKazei17C.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei17C.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17C.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei17C.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17C.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei17C.Spin.FirstDelay = 1
        Me.txtNogyoKazei17C.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei17C.TabIndex = 73
        Me.txtNogyoKazei17C.TabStop = False
        Me.txtNogyoKazei17C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei17C.Value = Nothing
        '
        'txtNogyoKazei17A
        '
        Me.txtNogyoKazei17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei17A.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17A.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17A.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei17A.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei17A.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17A.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei17A.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17A.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei17A.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei17A.Format.ZeroFormat = ""
        Me.txtNogyoKazei17A.Location = New System.Drawing.Point(176, 812)
        Me.txtNogyoKazei17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17A.Name = "txtNogyoKazei17A"
        Me.txtNogyoKazei17A.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei17A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17A.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei17A.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei17A.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei17A.Spin.FirstDelay = 1
        Me.txtNogyoKazei17A.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei17A.TabIndex = 71
        Me.txtNogyoKazei17A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei17A.Value = Nothing
        '
        'lblNogyoKazei17x2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei17x2.Appearance = Appearance31
        Me.lblNogyoKazei17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei17x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei17x2.Location = New System.Drawing.Point(152, 804)
        Me.lblNogyoKazei17x2.Name = "lblNogyoKazei17x2"
        Me.lblNogyoKazei17x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei17x2.TabIndex = 1055
        Me.lblNogyoKazei17x2.Text = "⑰"
        '
        'lblNogyoKazei17x1
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei17x1.Appearance = Appearance32
        Me.lblNogyoKazei17x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei17x1.JustifyFull = True
        Me.lblNogyoKazei17x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei17x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei17x1.Location = New System.Drawing.Point(28, 804)
        Me.lblNogyoKazei17x1.Name = "lblNogyoKazei17x1"
        Me.lblNogyoKazei17x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei17x1.TabIndex = 1054
        Me.lblNogyoKazei17x1.Text = "動力光熱費"
        '
        'txtNogyoKazei16E
        '
        Me.txtNogyoKazei16E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16E.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei16E.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei16E.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei16E.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei16E.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei16E.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei16E.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei16E.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei16E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16E.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei16E.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei16E.Format.ZeroFormat = ""
        Me.txtNogyoKazei16E.Location = New System.Drawing.Point(748, 771)
        Me.txtNogyoKazei16E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16E.Name = "txtNogyoKazei16E"
        Me.txtNogyoKazei16E.Shortcuts.AddRange(New Object() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtNogyoKazei16E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei16E.Spin.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Left
        Me.txtNogyoKazei16E.Spin.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei16E.Spin.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.AlwaysUp
        Me.txtNogyoKazei16E.Spin.FirstDelay = 1
        Me.txtNogyoKazei16E.Spin.Visibility = GrapeCity.Win.Input.Visibility.Hidden
        Me.txtNogyoKazei16E.TabIndex = 70
        Me.txtNogyoKazei16E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei16E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei16E.Value = Nothing
        '
        'txtNogyoKazei16D
        '
        Me.txtNogyoKazei16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16D.ClearAction = GrapeCity.Win.Input.ClearAction.SetDefaultValue
        Me.txtNogyoKazei16D.DisplayFormat.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei16D.DisplayFormat.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei16D.DisplayFormat.ZeroFormat = ""
        Me.txtNogyoKazei16D.DropDown.ButtonAlign = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtNogyoKazei16D.DropDown.ButtonSize = New System.Drawing.Size(16, 21)
        Me.txtNogyoKazei16D.DropDown.ButtonStyle = GrapeCity.Win.Input.ButtonStyle.[Default]
        Me.txtNogyoKazei16D.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtNogyoKazei16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16D.Format.NumberDecimalDigits = CType(0UI, UInteger)
        Me.txtNogyoKazei16D.Format.PaddingChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNogyoKazei16D.Format.ZeroFormat = ""
    End Sub
End Class
