Partial Public Class frmShzV272Fuhyo1
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtFhyo1Kingaku11D
        '
        Me.txtFhyo1Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku11D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku11D.TabIndex = 51
        Me.txtFhyo1Kingaku11D.TabStop = False
        Me.txtFhyo1Kingaku11D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku11D.Value = Nothing
        '
        'txtFhyo1Kingaku11C
        '
        Me.txtFhyo1Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku11C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku11C.Location = New System.Drawing.Point(503, 580)
        Me.txtFhyo1Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku11C.Name = "txtFhyo1Kingaku11C"
        Me.txtFhyo1Kingaku11C.ReadOnly = True
        Me.txtFhyo1Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku11C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku11C.TabIndex = 50
        Me.txtFhyo1Kingaku11C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku11C.Value = Nothing
        '
        'txtFhyo1Kingaku11B
        '
        Me.txtFhyo1Kingaku11B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku11B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku11B.Location = New System.Drawing.Point(342, 580)
        Me.txtFhyo1Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku11B.Name = "txtFhyo1Kingaku11B"
        Me.txtFhyo1Kingaku11B.ReadOnly = True
        Me.txtFhyo1Kingaku11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku11B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku11B.TabIndex = 49
        Me.txtFhyo1Kingaku11B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku11B.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NoBorder
        Me.JalnorexLine32.Location = New System.Drawing.Point(179, 573)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine32.TabIndex = 170
        Me.JalnorexLine32.TabStop = False
        '
        'txtFhyo1Kingaku10D
        '
        Me.txtFhyo1Kingaku10D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku10D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku10D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku10D.Location = New System.Drawing.Point(664, 538)
        Me.txtFhyo1Kingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku10D.Name = "txtFhyo1Kingaku10D"
        Me.txtFhyo1Kingaku10D.ReadOnly = True
        Me.txtFhyo1Kingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku10D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku10D.TabIndex = 48
        Me.txtFhyo1Kingaku10D.TabStop = False
        Me.txtFhyo1Kingaku10D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku10D.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NoBorder
        Me.JalnorexLine31.Location = New System.Drawing.Point(501, 531)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine31.TabIndex = 168
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NoBorder
        Me.JalnorexLine30.Location = New System.Drawing.Point(340, 531)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine30.TabIndex = 167
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NoBorder
        Me.JalnorexLine29.Location = New System.Drawing.Point(179, 531)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine29.TabIndex = 166
        Me.JalnorexLine29.TabStop = False
        '
        'txtFhyo1Kingaku9D
        '
        Me.txtFhyo1Kingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku9D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9D.Location = New System.Drawing.Point(664, 497)
        Me.txtFhyo1Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku9D.Name = "txtFhyo1Kingaku9D"
        Me.txtFhyo1Kingaku9D.ReadOnly = True
        Me.txtFhyo1Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku9D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9D.TabIndex = 47
        Me.txtFhyo1Kingaku9D.TabStop = False
        Me.txtFhyo1Kingaku9D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku9D.Value = Nothing
        '
        'txtFhyo1Kingaku9C
        '
        Me.txtFhyo1Kingaku9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku9C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9C.Location = New System.Drawing.Point(503, 497)
        Me.txtFhyo1Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku9C.Name = "txtFhyo1Kingaku9C"
        Me.txtFhyo1Kingaku9C.ReadOnly = True
        Me.txtFhyo1Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku9C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9C.TabIndex = 46
        Me.txtFhyo1Kingaku9C.TabStop = False
        Me.txtFhyo1Kingaku9C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku9C.Value = Nothing
        '
        'txtFhyo1Kingaku9B
        '
        Me.txtFhyo1Kingaku9B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku9B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku9B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9B.Location = New System.Drawing.Point(342, 497)
        Me.txtFhyo1Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku9B.Name = "txtFhyo1Kingaku9B"
        Me.txtFhyo1Kingaku9B.ReadOnly = True
        Me.txtFhyo1Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku9B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9B.TabIndex = 45
        Me.txtFhyo1Kingaku9B.TabStop = False
        Me.txtFhyo1Kingaku9B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku9B.Value = Nothing
        '
        'txtFhyo1Kingaku9A
        '
        Me.txtFhyo1Kingaku9A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku9A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku9A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku9A.Location = New System.Drawing.Point(181, 497)
        Me.txtFhyo1Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku9A.Name = "txtFhyo1Kingaku9A"
        Me.txtFhyo1Kingaku9A.ReadOnly = True
        Me.txtFhyo1Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku9A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku9A.TabIndex = 44
        Me.txtFhyo1Kingaku9A.TabStop = False
        Me.txtFhyo1Kingaku9A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku9A.Value = Nothing
        '
        'txtFhyo1Kingaku8D
        '
        Me.txtFhyo1Kingaku8D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku8D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku8D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8D.Location = New System.Drawing.Point(664, 456)
        Me.txtFhyo1Kingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku8D.Name = "txtFhyo1Kingaku8D"
        Me.txtFhyo1Kingaku8D.ReadOnly = True
        Me.txtFhyo1Kingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku8D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8D.TabIndex = 43
        Me.txtFhyo1Kingaku8D.TabStop = False
        Me.txtFhyo1Kingaku8D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku8D.Value = Nothing
        '
        'txtFhyo1Kingaku8C
        '
        Me.txtFhyo1Kingaku8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku8C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku8C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8C.Location = New System.Drawing.Point(503, 456)
        Me.txtFhyo1Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku8C.Name = "txtFhyo1Kingaku8C"
        Me.txtFhyo1Kingaku8C.ReadOnly = True
        Me.txtFhyo1Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku8C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8C.TabIndex = 42
        Me.txtFhyo1Kingaku8C.TabStop = False
        Me.txtFhyo1Kingaku8C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku8C.Value = Nothing
        '
        'txtFhyo1Kingaku8B
        '
        Me.txtFhyo1Kingaku8B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku8B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku8B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku8B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8B.Location = New System.Drawing.Point(342, 456)
        Me.txtFhyo1Kingaku8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku8B.Name = "txtFhyo1Kingaku8B"
        Me.txtFhyo1Kingaku8B.ReadOnly = True
        Me.txtFhyo1Kingaku8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku8B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8B.TabIndex = 41
        Me.txtFhyo1Kingaku8B.TabStop = False
        Me.txtFhyo1Kingaku8B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku8B.Value = Nothing
        '
        'txtFhyo1Kingaku8A
        '
        Me.txtFhyo1Kingaku8A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku8A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku8A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku8A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku8A.Location = New System.Drawing.Point(181, 456)
        Me.txtFhyo1Kingaku8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku8A.Name = "txtFhyo1Kingaku8A"
        Me.txtFhyo1Kingaku8A.ReadOnly = True
        Me.txtFhyo1Kingaku8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku8A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku8A.TabIndex = 40
        Me.txtFhyo1Kingaku8A.TabStop = False
        Me.txtFhyo1Kingaku8A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku8A.Value = Nothing
        '
        'txtFhyo1Kingaku5_2D
        '
        Me.txtFhyo1Kingaku5_2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku5_2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5_2D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku5_2D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku5_2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5_2D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5_2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5_2D.Location = New System.Drawing.Point(664, 334)
        Me.txtFhyo1Kingaku5_2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5_2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5_2D.Name = "txtFhyo1Kingaku5_2D"
        Me.txtFhyo1Kingaku5_2D.ReadOnly = True
        Me.txtFhyo1Kingaku5_2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1Kingaku5_2D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5_2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_2D.TabIndex = 31
        Me.txtFhyo1Kingaku5_2D.TabStop = False
        Me.txtFhyo1Kingaku5_2D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1Kingaku5_2D.Value = Nothing
        '
        'txtFhyo1Kingaku5_1D
        '
        Me.txtFhyo1Kingaku5_1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku5_1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5_1D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1Kingaku5_1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku5_1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5_1D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5_1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku5_1D.Location = New System.Drawing.Point(664, 293)
        Me.txtFhyo1Kingaku5_1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5_1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5_1D.Name = "txtFhyo1Kingaku5_1D"
    End Sub

End Class
