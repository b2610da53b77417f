Partial Class frmShz10PerFuhyo42
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtFhyo4_2Kingaku14B
        '
        Me.txtFhyo4_2Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku14B.Name = "txtFhyo4_2Kingaku14B"
        Me.txtFhyo4_2Kingaku14B.ReadOnly = True
        Me.txtFhyo4_2Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku14B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku14B.TabIndex = 49
        Me.txtFhyo4_2Kingaku14B.TabStop = False
        Me.txtFhyo4_2Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku14B.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine37.Location = New System.Drawing.Point(180, 604)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(161, 42)
        Me.JalnorexLine37.TabIndex = 70
        Me.JalnorexLine37.TabStop = False
        '
        'txtFhyo4_2Kingaku13X
        '
        Me.txtFhyo4_2Kingaku13X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku13X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku13X.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku13X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku13X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku13X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku13X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku13X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku13X.Location = New System.Drawing.Point(664, 567)
        Me.txtFhyo4_2Kingaku13X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku13X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku13X.Name = "txtFhyo4_2Kingaku13X"
        Me.txtFhyo4_2Kingaku13X.ReadOnly = True
        Me.txtFhyo4_2Kingaku13X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku13X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku13X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku13X.TabIndex = 48
        Me.txtFhyo4_2Kingaku13X.TabStop = False
        Me.txtFhyo4_2Kingaku13X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku13X.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine34.Location = New System.Drawing.Point(180, 554)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(161, 50)
        Me.JalnorexLine34.TabIndex = 66
        Me.JalnorexLine34.TabStop = False
        '
        'txtFhyo4_2Kingaku12X
        '
        Me.txtFhyo4_2Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku12X.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku12X.Location = New System.Drawing.Point(664, 520)
        Me.txtFhyo4_2Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku12X.Name = "txtFhyo4_2Kingaku12X"
        Me.txtFhyo4_2Kingaku12X.ReadOnly = True
        Me.txtFhyo4_2Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku12X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku12X.TabIndex = 45
        Me.txtFhyo4_2Kingaku12X.TabStop = False
        Me.txtFhyo4_2Kingaku12X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku12X.Value = Nothing
        '
        'txtFhyo4_2Kingaku12C
        '
        Me.txtFhyo4_2Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku12C.Location = New System.Drawing.Point(503, 520)
        Me.txtFhyo4_2Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku12C.Name = "txtFhyo4_2Kingaku12C"
        Me.txtFhyo4_2Kingaku12C.ReadOnly = True
        Me.txtFhyo4_2Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku12C.TabIndex = 44
        Me.txtFhyo4_2Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku12C.Value = Nothing
        '
        'txtFhyo4_2Kingaku12B
        '
        Me.txtFhyo4_2Kingaku12B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku12B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku12B.Location = New System.Drawing.Point(342, 520)
        Me.txtFhyo4_2Kingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku12B.Name = "txtFhyo4_2Kingaku12B"
        Me.txtFhyo4_2Kingaku12B.ReadOnly = True
        Me.txtFhyo4_2Kingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku12B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku12B.TabIndex = 43
        Me.txtFhyo4_2Kingaku12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku12B.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine33.Location = New System.Drawing.Point(180, 512)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(160, 42)
        Me.JalnorexLine33.TabIndex = 62
        Me.JalnorexLine33.TabStop = False
        '
        'txtFhyo4_2Kingaku11X
        '
        Me.txtFhyo4_2Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku11X.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku11X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku11X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku11X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku11X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku11X.Location = New System.Drawing.Point(664, 480)
        Me.txtFhyo4_2Kingaku11X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku11X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku11X.Name = "txtFhyo4_2Kingaku11X"
        Me.txtFhyo4_2Kingaku11X.ReadOnly = True
        Me.txtFhyo4_2Kingaku11X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku11X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku11X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku11X.TabIndex = 42
        Me.txtFhyo4_2Kingaku11X.TabStop = False
        Me.txtFhyo4_2Kingaku11X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku11X.Value = Nothing
        '
        'txtFhyo4_2Kingaku11C
        '
        Me.txtFhyo4_2Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku11C.Location = New System.Drawing.Point(503, 480)
        Me.txtFhyo4_2Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku11C.Name = "txtFhyo4_2Kingaku11C"
        Me.txtFhyo4_2Kingaku11C.ReadOnly = True
        Me.txtFhyo4_2Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku11C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku11C.TabIndex = 41
        Me.txtFhyo4_2Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku11C.Value = Nothing
        '
        'txtFhyo4_2Kingaku11B
        '
        Me.txtFhyo4_2Kingaku11B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku11B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku11B.Location = New System.Drawing.Point(342, 480)
        Me.txtFhyo4_2Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku11B.Name = "txtFhyo4_2Kingaku11B"
        Me.txtFhyo4_2Kingaku11B.ReadOnly = True
        Me.txtFhyo4_2Kingaku11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku11B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku11B.TabIndex = 40
        Me.txtFhyo4_2Kingaku11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku11B.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine32.Location = New System.Drawing.Point(179, 472)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(162, 40)
        Me.JalnorexLine32.TabIndex = 58
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine31.Location = New System.Drawing.Point(501, 430)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(162, 42)
        Me.JalnorexLine31.TabIndex = 56
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine30.Location = New System.Drawing.Point(341, 430)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(160, 42)
        Me.JalnorexLine30.TabIndex = 55
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine29.Location = New System.Drawing.Point(180, 430)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(161, 42)
        Me.JalnorexLine29.TabIndex = 54
        Me.JalnorexLine29.TabStop = False
        '
        'txtFhyo4_2Kingaku9X
        '
        Me.txtFhyo4_2Kingaku9X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku9X.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku9X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku9X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9X.Location = New System.Drawing.Point(664, 398)
        Me.txtFhyo4_2Kingaku9X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku9X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku9X.Name = "txtFhyo4_2Kingaku9X"
        Me.txtFhyo4_2Kingaku9X.ReadOnly = True
        Me.txtFhyo4_2Kingaku9X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku9X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku9X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9X.TabIndex = 39
        Me.txtFhyo4_2Kingaku9X.TabStop = False
        Me.txtFhyo4_2Kingaku9X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku9X.Value = Nothing
        '
        'txtFhyo4_2Kingaku9C
        '
        Me.txtFhyo4_2Kingaku9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9C.Location = New System.Drawing.Point(503, 398)
        Me.txtFhyo4_2Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku9C.Name = "txtFhyo4_2Kingaku9C"
        Me.txtFhyo4_2Kingaku9C.ReadOnly = True
        Me.txtFhyo4_2Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku9C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9C.TabIndex = 38
        Me.txtFhyo4_2Kingaku9C.TabStop = False
        Me.txtFhyo4_2Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku9C.Value = Nothing
        '
        'txtFhyo4_2Kingaku9B
        '
        Me.txtFhyo4_2Kingaku9B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku9B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9B.Location = New System.Drawing.Point(342, 398)
        Me.txtFhyo4_2Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku9B.Name = "txtFhyo4_2Kingaku9B"
        Me.txtFhyo4_2Kingaku9B.ReadOnly = True
        Me.txtFhyo4_2Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku9B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9B.TabIndex = 37
        Me.txtFhyo4_2Kingaku9B.TabStop = False
        Me.txtFhyo4_2Kingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku9B.Value = Nothing
        '
        'txtFhyo4_2Kingaku9A
        '
        Me.txtFhyo4_2Kingaku9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku9A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku9A.Location = New System.Drawing.Point(181, 398)
        Me.txtFhyo4_2Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku9A.Name = "txtFhyo4_2Kingaku9A"
        Me.txtFhyo4_2Kingaku9A.ReadOnly = True
        Me.txtFhyo4_2Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku9A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku9A.TabIndex = 36
        Me.txtFhyo4_2Kingaku9A.TabStop = False
        Me.txtFhyo4_2Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku9A.Value = Nothing
        '
        'txtFhyo4_2Kingaku8X
        '
        Me.txtFhyo4_2Kingaku8X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku8X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku8X.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFhyo4_2Kingaku8X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku8X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku8X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku8X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku8X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku8X.Location = New System.Drawing.Point(664, 356)
        Me.txtFhyo4_2Kingaku8X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku8X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku8X.Name = "txtFhyo4_2Kingaku8X"
        Me.txtFhyo4_2Kingaku8X.ReadOnly = True

    End Sub

End Class
