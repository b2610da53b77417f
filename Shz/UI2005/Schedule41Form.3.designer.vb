Partial Public Class frmShz10PerFuhyo41
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtFhyo4_1Kingaku16F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku16F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku16F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku16F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku16F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku16F.Location = New System.Drawing.Point(664, 696)
        Me.txtFhyo4_1Kingaku16F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku16F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku16F.Name = "txtFhyo4_1Kingaku16F"
        Me.txtFhyo4_1Kingaku16F.ReadOnly = True
        Me.txtFhyo4_1Kingaku16F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku16F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku16F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku16F.TabIndex = 56
        Me.txtFhyo4_1Kingaku16F.TabStop = False
        Me.txtFhyo4_1Kingaku16F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku16F.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine41.Location = New System.Drawing.Point(501, 686)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(162, 42)
        Me.JalnorexLine41.TabIndex = 80
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine40.Location = New System.Drawing.Point(341, 686)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(160, 42)
        Me.JalnorexLine40.TabIndex = 79
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine39.Location = New System.Drawing.Point(180, 685)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(161, 43)
        Me.JalnorexLine39.TabIndex = 78
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo4_1Kingaku15F
        '
        Me.txtFhyo4_1Kingaku15F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku15F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku15F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku15F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku15F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku15F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku15F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku15F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku15F.Location = New System.Drawing.Point(664, 654)
        Me.txtFhyo4_1Kingaku15F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku15F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku15F.Name = "txtFhyo4_1Kingaku15F"
        Me.txtFhyo4_1Kingaku15F.ReadOnly = True
        Me.txtFhyo4_1Kingaku15F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku15F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku15F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku15F.TabIndex = 55
        Me.txtFhyo4_1Kingaku15F.TabStop = False
        Me.txtFhyo4_1Kingaku15F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku15F.Value = Nothing
        '
        'txtFhyo4_1Kingaku15E
        '
        Me.txtFhyo4_1Kingaku15E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku15E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku15E.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku15E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku15E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku15E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku15E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku15E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku15E.Location = New System.Drawing.Point(503, 654)
        Me.txtFhyo4_1Kingaku15E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku15E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku15E.Name = "txtFhyo4_1Kingaku15E"
        Me.txtFhyo4_1Kingaku15E.ReadOnly = True
        Me.txtFhyo4_1Kingaku15E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku15E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku15E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku15E.TabIndex = 54
        Me.txtFhyo4_1Kingaku15E.TabStop = False
        Me.txtFhyo4_1Kingaku15E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku15E.Value = Nothing
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine38.Location = New System.Drawing.Point(341, 646)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine38.TabIndex = 74
        Me.JalnorexLine38.TabStop = False
        '
        'txtFhyo4_1Kingaku14F
        '
        Me.txtFhyo4_1Kingaku14F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku14F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku14F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku14F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku14F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku14F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku14F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku14F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku14F.Location = New System.Drawing.Point(664, 614)
        Me.txtFhyo4_1Kingaku14F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku14F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku14F.Name = "txtFhyo4_1Kingaku14F"
        Me.txtFhyo4_1Kingaku14F.ReadOnly = True
        Me.txtFhyo4_1Kingaku14F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku14F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku14F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku14F.TabIndex = 52
        Me.txtFhyo4_1Kingaku14F.TabStop = False
        Me.txtFhyo4_1Kingaku14F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku14F.Value = Nothing
        '
        'txtFhyo4_1Kingaku14E
        '
        Me.txtFhyo4_1Kingaku14E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku14E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku14E.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku14E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku14E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku14E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku14E.Location = New System.Drawing.Point(503, 614)
        Me.txtFhyo4_1Kingaku14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku14E.Name = "txtFhyo4_1Kingaku14E"
        Me.txtFhyo4_1Kingaku14E.ReadOnly = True
        Me.txtFhyo4_1Kingaku14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku14E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku14E.TabIndex = 51
        Me.txtFhyo4_1Kingaku14E.TabStop = False
        Me.txtFhyo4_1Kingaku14E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku14E.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine37.Location = New System.Drawing.Point(341, 604)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(160, 42)
        Me.JalnorexLine37.TabIndex = 70
        Me.JalnorexLine37.TabStop = False
        '
        'txtFhyo4_1Kingaku13F
        '
        Me.txtFhyo4_1Kingaku13F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku13F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku13F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku13F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku13F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku13F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku13F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku13F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku13F.Location = New System.Drawing.Point(664, 567)
        Me.txtFhyo4_1Kingaku13F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku13F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku13F.Name = "txtFhyo4_1Kingaku13F"
        Me.txtFhyo4_1Kingaku13F.ReadOnly = True
        Me.txtFhyo4_1Kingaku13F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku13F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku13F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku13F.TabIndex = 49
        Me.txtFhyo4_1Kingaku13F.TabStop = False
        Me.txtFhyo4_1Kingaku13F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku13F.Value = Nothing
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine35.Location = New System.Drawing.Point(341, 554)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(160, 50)
        Me.JalnorexLine35.TabIndex = 67
        Me.JalnorexLine35.TabStop = False
        '
        'txtFhyo4_1Kingaku12F
        '
        Me.txtFhyo4_1Kingaku12F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku12F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku12F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku12F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku12F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku12F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku12F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku12F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku12F.Location = New System.Drawing.Point(664, 520)
        Me.txtFhyo4_1Kingaku12F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku12F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku12F.Name = "txtFhyo4_1Kingaku12F"
        Me.txtFhyo4_1Kingaku12F.ReadOnly = True
        Me.txtFhyo4_1Kingaku12F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku12F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku12F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku12F.TabIndex = 46
        Me.txtFhyo4_1Kingaku12F.TabStop = False
        Me.txtFhyo4_1Kingaku12F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku12F.Value = Nothing
        '
        'txtFhyo4_1Kingaku12E
        '
        Me.txtFhyo4_1Kingaku12E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku12E.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku12E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku12E.Location = New System.Drawing.Point(503, 520)
        Me.txtFhyo4_1Kingaku12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku12E.Name = "txtFhyo4_1Kingaku12E"
        Me.txtFhyo4_1Kingaku12E.ReadOnly = True
        Me.txtFhyo4_1Kingaku12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku12E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku12E.TabIndex = 45
        Me.txtFhyo4_1Kingaku12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku12E.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine33.Location = New System.Drawing.Point(341, 512)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(160, 42)
        Me.JalnorexLine33.TabIndex = 62
        Me.JalnorexLine33.TabStop = False
        '
        'txtFhyo4_1Kingaku11F
        '
        Me.txtFhyo4_1Kingaku11F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku11F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku11F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku11F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku11F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku11F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku11F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku11F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku11F.Location = New System.Drawing.Point(664, 480)
        Me.txtFhyo4_1Kingaku11F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku11F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku11F.Name = "txtFhyo4_1Kingaku11F"
        Me.txtFhyo4_1Kingaku11F.ReadOnly = True
        Me.txtFhyo4_1Kingaku11F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku11F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku11F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku11F.TabIndex = 43
        Me.txtFhyo4_1Kingaku11F.TabStop = False
        Me.txtFhyo4_1Kingaku11F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku11F.Value = Nothing
        '
        'txtFhyo4_1Kingaku11E
        '
        Me.txtFhyo4_1Kingaku11E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku11E.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku11E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku11E.Location = New System.Drawing.Point(503, 480)
        Me.txtFhyo4_1Kingaku11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku11E.Name = "txtFhyo4_1Kingaku11E"
        Me.txtFhyo4_1Kingaku11E.ReadOnly = True
        Me.txtFhyo4_1Kingaku11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku11E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku11E.TabIndex = 42
        Me.txtFhyo4_1Kingaku11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku11E.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine32.Location = New System.Drawing.Point(341, 472)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine32.TabIndex = 58
        Me.JalnorexLine32.TabStop = False
        '
        'txtFhyo4_1Kingaku10F
        '
        Me.txtFhyo4_1Kingaku10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku10F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku10F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku10F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku10F.Location = New System.Drawing.Point(664, 438)
        Me.txtFhyo4_1Kingaku10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku10F.Name = "txtFhyo4_1Kingaku10F"
        Me.txtFhyo4_1Kingaku10F.ReadOnly = True
        Me.txtFhyo4_1Kingaku10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku10F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku10F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku10F.TabIndex = 40
        Me.txtFhyo4_1Kingaku10F.TabStop = False
        Me.txtFhyo4_1Kingaku10F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_1Kingaku10F.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine31.Location = New System.Drawing.Point(501, 430)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(162, 42)
        Me.JalnorexLine31.TabIndex = 56
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine30.Location = New System.Drawing.Point(341, 430)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(160, 42)
        Me.JalnorexLine30.TabIndex = 55
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DownRight
        Me.JalnorexLine29.Location = New System.Drawing.Point(180, 430)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(161, 42)
        Me.JalnorexLine29.TabIndex = 54
        Me.JalnorexLine29.TabStop = False
        '
        'txtFhyo4_1Kingaku9F
        '
        Me.txtFhyo4_1Kingaku9F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku9F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_1Kingaku9F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku9F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku9F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku9F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku9F.Location = New System.Drawing.Point(664, 398)
        Me.txtFhyo4_1Kingaku9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub
End Class
