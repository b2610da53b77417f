Partial Public Class frmShzV272KazeiKeisanJigyo
  Inherits frmShz8PerTreePageBase

  '''<summary>
  '''デザイナーサポートに必要なメソッドです。
  '''このメソッドの内容をコード エディタで変更しないでください。
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
    '
    'JalnorexLine54
    '
    Me.JalnorexLine54.Size = New System.Drawing.Size(150, 25)
    Me.JalnorexLine54.TabIndex = 1212
    Me.JalnorexLine54.TabStop = False
    '
    'txtJigyoKazeiName25
    '
    Me.txtJigyoKazeiName25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazeiName25.HighlightText = True
    Me.txtJigyoKazeiName25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtJigyoKazeiName25.Location = New System.Drawing.Point(43, 591)
    Me.txtJigyoKazeiName25.MaxLength = 16
    Me.txtJigyoKazeiName25.Name = "txtJigyoKazeiName25"
    Me.txtJigyoKazeiName25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazeiName25.Size = New System.Drawing.Size(134, 21)
    Me.txtJigyoKazeiName25.TabIndex = 73
    Me.txtJigyoKazeiName25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
    Me.txtJigyoKazeiName25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    '
    'JalnorexLine53
    '
    Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine53.Location = New System.Drawing.Point(35, 589)
    Me.JalnorexLine53.Name = "JalnorexLine53"
    Me.JalnorexLine53.Size = New System.Drawing.Size(150, 25)
    Me.JalnorexLine53.TabIndex = 1211
    Me.JalnorexLine53.TabStop = False
    '
    'ExpenseLabel2
    '
    Me.ExpenseLabel2.AutoSize = True
    Me.ExpenseLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.ExpenseLabel2.Location = New System.Drawing.Point(10, 606)
    Me.ExpenseLabel2.Name = "ExpenseLabel2"
    Me.ExpenseLabel2.Size = New System.Drawing.Size(21, 17)
    Me.ExpenseLabel2.TabIndex = 1210
    Me.ExpenseLabel2.Text = "費"
    '
    'ExpenseLabel1
    '
    Me.ExpenseLabel1.AutoSize = True
    Me.ExpenseLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.ExpenseLabel1.Location = New System.Drawing.Point(10, 368)
    Me.ExpenseLabel1.Name = "ExpenseLabel1"
    Me.ExpenseLabel1.Size = New System.Drawing.Size(21, 17)
    Me.ExpenseLabel1.TabIndex = 1209
    Me.ExpenseLabel1.Text = "経"
    '
    'txtJigyoKazei30C
    '
    Me.txtJigyoKazei30C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei30C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei30C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei30C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei30C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei30C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei30C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei30C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei30C.Location = New System.Drawing.Point(545, 711)
    Me.txtJigyoKazei30C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei30C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei30C.Name = "txtJigyoKazei30C"
    Me.txtJigyoKazei30C.ReadOnly = True
    Me.txtJigyoKazei30C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei30C.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei30C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei30C.TabIndex = 96
    Me.txtJigyoKazei30C.TabStop = False
    Me.txtJigyoKazei30C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei30C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei30C.Value = Nothing
    '
    'JalnorexLine31
    '
    Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine31.Location = New System.Drawing.Point(543, 709)
    Me.JalnorexLine31.Name = "JalnorexLine31"
    Me.JalnorexLine31.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine31.TabIndex = 1207
    Me.JalnorexLine31.TabStop = False
    '
    'txtJigyoKazei30B
    '
    Me.txtJigyoKazei30B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei30B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei30B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei30B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei30B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei30B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei30B.Location = New System.Drawing.Point(382, 711)
    Me.txtJigyoKazei30B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei30B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei30B.Name = "txtJigyoKazei30B"
    Me.txtJigyoKazei30B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei30B.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei30B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei30B.TabIndex = 95
    Me.txtJigyoKazei30B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei30B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei30B.Value = Nothing
    '
    'JalnorexLine37
    '
    Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine37.Location = New System.Drawing.Point(380, 709)
    Me.JalnorexLine37.Name = "JalnorexLine37"
    Me.JalnorexLine37.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine37.TabIndex = 1205
    Me.JalnorexLine37.TabStop = False
    '
    'txtJigyoKazei30A
    '
    Me.txtJigyoKazei30A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei30A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei30A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei30A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei30A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei30A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei30A.Location = New System.Drawing.Point(219, 711)
    Me.txtJigyoKazei30A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei30A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei30A.Name = "txtJigyoKazei30A"
    Me.txtJigyoKazei30A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei30A.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei30A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei30A.TabIndex = 94
    Me.txtJigyoKazei30A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei30A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei30A.Value = Nothing
    '
    'JalnorexLine38
    '
    Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine38.Location = New System.Drawing.Point(217, 709)
    Me.JalnorexLine38.Name = "JalnorexLine38"
    Me.JalnorexLine38.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine38.TabIndex = 1203
    Me.JalnorexLine38.TabStop = False
    '
    'txtJigyoKazei20C
    '
    Me.txtJigyoKazei20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei20C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei20C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei20C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei20C.Location = New System.Drawing.Point(545, 471)
    Me.txtJigyoKazei20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei20C.Name = "txtJigyoKazei20C"
    Me.txtJigyoKazei20C.ReadOnly = True
    Me.txtJigyoKazei20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei20C.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei20C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei20C.TabIndex = 60
    Me.txtJigyoKazei20C.TabStop = False
    Me.txtJigyoKazei20C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei20C.Value = Nothing
    '
    'JalnorexLine28
    '
    Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine28.Location = New System.Drawing.Point(543, 469)
    Me.JalnorexLine28.Name = "JalnorexLine28"
    Me.JalnorexLine28.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine28.TabIndex = 1200
    Me.JalnorexLine28.TabStop = False
    '
    'txtJigyoKazei15B
    '
    Me.txtJigyoKazei15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei15B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei15B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei15B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei15B.Location = New System.Drawing.Point(382, 351)
    Me.txtJigyoKazei15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei15B.Name = "txtJigyoKazei15B"
    Me.txtJigyoKazei15B.ReadOnly = True
    Me.txtJigyoKazei15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei15B.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei15B.TabIndex = 44
    Me.txtJigyoKazei15B.TabStop = False
    Me.txtJigyoKazei15B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei15B.Value = Nothing
    '
    'JalnorexLine10
    '
    Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine10.Location = New System.Drawing.Point(380, 349)
    Me.JalnorexLine10.Name = "JalnorexLine10"
    Me.JalnorexLine10.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine10.TabIndex = 1198
    Me.JalnorexLine10.TabStop = False
    '
    'txtJigyoKazei14B
    '
    Me.txtJigyoKazei14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei14B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei14B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei14B.Location = New System.Drawing.Point(382, 327)
    Me.txtJigyoKazei14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei14B.Name = "txtJigyoKazei14B"
    Me.txtJigyoKazei14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei14B.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei14B.TabIndex = 41
    Me.txtJigyoKazei14B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei14B.Value = Nothing
    '
    'JalnorexLine22
    '
    Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine22.Location = New System.Drawing.Point(380, 325)
    Me.JalnorexLine22.Name = "JalnorexLine22"
    Me.JalnorexLine22.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine22.TabIndex = 1196
    Me.JalnorexLine22.TabStop = False
    '
    'txtJigyoKazei13B
    '
    Me.txtJigyoKazei13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei13B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei13B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    Me.txtJigyoKazei13B.Location = New System.Drawing.Point(382, 303)
    Me.txtJigyoKazei13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei13B.Name = "txtJigyoKazei13B"
    Me.txtJigyoKazei13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei13B.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei13B.TabIndex = 38
    Me.txtJigyoKazei13B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei13B.Value = Nothing
    '
    'JalnorexLine24
    '
    Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine24.Location = New System.Drawing.Point(380, 301)
    Me.JalnorexLine24.Name = "JalnorexLine24"
    Me.JalnorexLine24.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine24.TabIndex = 1194
    Me.JalnorexLine24.TabStop = False
    '
    'JalnorexLine14
    '
    Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.t
    Me.JalnorexLine14.Location = New System.Drawing.Point(544, 88)
    Me.JalnorexLine14.Name = "JalnorexLine14"
    Me.JalnorexLine14.Size = New System.Drawing.Size(160, 21)
    Me.JalnorexLine14.TabIndex = 1193
    Me.JalnorexLine14.TabStop = False
    '
    'JalnorexLine15
    '
    Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.t
    Me.JalnorexLine15.Location = New System.Drawing.Point(544, 112)
    Me.JalnorexLine15.Name = "JalnorexLine15"
    Me.JalnorexLine15.Size = New System.Drawing.Size(160, 21)
    Me.JalnorexLine15.TabIndex = 1192
    Me.JalnorexLine15.TabStop = False
    '
    'JalnorexLine19
    '
    Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine19.Location = New System.Drawing.Point(543, 109)
    Me.JalnorexLine19.Name = "JalnorexLine19"
    Me.JalnorexLine19.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine19.TabIndex = 1191
    Me.JalnorexLine19.TabStop = False
    '
    'JalnorexLine21
    '
    Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine21.Location = New System.Drawing.Point(543, 85)
    Me.JalnorexLine21.Name = "JalnorexLine21"
    Me.JalnorexLine21.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine21.TabIndex = 1190
    Me.JalnorexLine21.TabStop = False
    '
    'JalnorexLine39
    '
    Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.t
    Me.JalnorexLine39.Location = New System.Drawing.Point(381, 88)
    Me.JalnorexLine39.Name = "JalnorexLine39"
    Me.JalnorexLine39.Size = New System.Drawing.Size(160, 21)
    Me.JalnorexLine39.TabIndex = 1189
    Me.JalnorexLine39.TabStop = False
    '
    'txtJigyoKazei32C
    '
    Me.txtJigyoKazei32C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei32C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei32C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei32C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei32C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei32C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei32C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei32C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei32C.Location = New System.Drawing.Point(545, 759)
    Me.txtJigyoKazei32C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei32C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei32C.Name = "txtJigyoKazei32C"
    Me.txtJigyoKazei32C.ReadOnly = True
    Me.txtJigyoKazei32C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei32C.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei32C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei32C.TabIndex = 102
    Me.txtJigyoKazei32C.TabStop = False
    Me.txtJigyoKazei32C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei32C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei32C.Value = Nothing
    '
    'JalnorexLine133
    '
    Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine133.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine133.Location = New System.Drawing.Point(543, 757)
    Me.JalnorexLine133.Name = "JalnorexLine133"
    Me.JalnorexLine133.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine133.TabIndex = 1159
    Me.JalnorexLine133.TabStop = False
    '
    'txtJigyoKazei32B
    '
    Me.txtJigyoKazei32B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei32B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei32B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei32B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei32B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei32B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei32B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei32B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei32B.Location = New System.Drawing.Point(382, 759)
    Me.txtJigyoKazei32B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei32B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei32B.Name = "txtJigyoKazei32B"
    Me.txtJigyoKazei32B.ReadOnly = True
    Me.txtJigyoKazei32B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei32B.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei32B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei32B.TabIndex = 101
    Me.txtJigyoKazei32B.TabStop = False
    Me.txtJigyoKazei32B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei32B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtJigyoKazei32B.Value = Nothing
    '
    'JalnorexLine134
    '
    Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine134.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.JalnorexLine134.LineType = Framework.UI.JalnorexLine.LineTypes.z
    Me.JalnorexLine134.Location = New System.Drawing.Point(380, 757)
    Me.JalnorexLine134.Name = "JalnorexLine134"
    Me.JalnorexLine134.Size = New System.Drawing.Size(164, 25)
    Me.JalnorexLine134.TabIndex = 1157
    Me.JalnorexLine134.TabStop = False
    '
    'txtJigyoKazei32A
    '
    Me.txtJigyoKazei32A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtJigyoKazei32A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
    Me.txtJigyoKazei32A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtJigyoKazei32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei32A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtJigyoKazei32A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtJigyoKazei32A.Location = New System.Drawing.Point(219, 759)
    Me.txtJigyoKazei32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtJigyoKazei32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtJigyoKazei32A.Name = "txtJigyoKazei32A"
    Me.txtJigyoKazei32A.ReadOnly = True
    Me.txtJigyoKazei32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
    Me.txtJigyoKazei32A.Size = New System.Drawing.Size(160, 21)
    Me.txtJigyoKazei32A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Ignore, System.Windows.Forms.FlatStyle.System)
    Me.txtJigyoKazei32A.TabIndex = 100
    Me.txtJigyoKazei32A.TabStop = False
    Me.txtJigyoKazei32A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtJigyoKazei32A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
  End Sub

End Class
