Partial Public Class frmShz10PerFuhyo11
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'txtFhyo1_1Kingaku11E
        '
        Me.txtFhyo1_1Kingaku11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku11E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku11E.Location = New System.Drawing.Point(503, 580)
        Me.txtFhyo1_1Kingaku11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku11E.Name = "txtFhyo1_1Kingaku11E"
        Me.txtFhyo1_1Kingaku11E.ReadOnly = True
        Me.txtFhyo1_1Kingaku11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku11E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku11E.TabIndex = 52
        Me.txtFhyo1_1Kingaku11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku11E.Value = Nothing
        '
        'txtFhyo1_1Kingaku10F
        '
        Me.txtFhyo1_1Kingaku10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku10F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku10F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku10F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku10F.Location = New System.Drawing.Point(664, 538)
        Me.txtFhyo1_1Kingaku10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku10F.Name = "txtFhyo1_1Kingaku10F"
        Me.txtFhyo1_1Kingaku10F.ReadOnly = True
        Me.txtFhyo1_1Kingaku10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku10F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku10F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku10F.TabIndex = 50
        Me.txtFhyo1_1Kingaku10F.TabStop = False
        Me.txtFhyo1_1Kingaku10F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku10F.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine31.Location = New System.Drawing.Point(500, 530)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(163, 42)
        Me.JalnorexLine31.TabIndex = 168
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine30.Location = New System.Drawing.Point(341, 530)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(161, 42)
        Me.JalnorexLine30.TabIndex = 167
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine29.Location = New System.Drawing.Point(179, 530)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(162, 42)
        Me.JalnorexLine29.TabIndex = 166
        Me.JalnorexLine29.TabStop = False
        '
        'txtFhyo1_1Kingaku9F
        '
        Me.txtFhyo1_1Kingaku9F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku9F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku9F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku9F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9F.Location = New System.Drawing.Point(664, 497)
        Me.txtFhyo1_1Kingaku9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku9F.Name = "txtFhyo1_1Kingaku9F"
        Me.txtFhyo1_1Kingaku9F.ReadOnly = True
        Me.txtFhyo1_1Kingaku9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku9F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku9F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9F.TabIndex = 49
        Me.txtFhyo1_1Kingaku9F.TabStop = False
        Me.txtFhyo1_1Kingaku9F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku9F.Value = Nothing
        '
        'txtFhyo1_1Kingaku9E
        '
        Me.txtFhyo1_1Kingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku9E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9E.Location = New System.Drawing.Point(503, 497)
        Me.txtFhyo1_1Kingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku9E.Name = "txtFhyo1_1Kingaku9E"
        Me.txtFhyo1_1Kingaku9E.ReadOnly = True
        Me.txtFhyo1_1Kingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku9E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9E.TabIndex = 48
        Me.txtFhyo1_1Kingaku9E.TabStop = False
        Me.txtFhyo1_1Kingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku9E.Value = Nothing
        '
        'txtFhyo1_1Kingaku9D
        '
        Me.txtFhyo1_1Kingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9D.Location = New System.Drawing.Point(342, 497)
        Me.txtFhyo1_1Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku9D.Name = "txtFhyo1_1Kingaku9D"
        Me.txtFhyo1_1Kingaku9D.ReadOnly = True
        Me.txtFhyo1_1Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku9D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9D.TabIndex = 47
        Me.txtFhyo1_1Kingaku9D.TabStop = False
        Me.txtFhyo1_1Kingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku9D.Value = Nothing
        '
        'txtFhyo1_1Kingaku9X
        '
        Me.txtFhyo1_1Kingaku9X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku9X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku9X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku9X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku9X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku9X.Location = New System.Drawing.Point(181, 497)
        Me.txtFhyo1_1Kingaku9X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku9X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku9X.Name = "txtFhyo1_1Kingaku9X"
        Me.txtFhyo1_1Kingaku9X.ReadOnly = True
        Me.txtFhyo1_1Kingaku9X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku9X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku9X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku9X.TabIndex = 46
        Me.txtFhyo1_1Kingaku9X.TabStop = False
        Me.txtFhyo1_1Kingaku9X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku9X.Value = Nothing
        '
        'txtFhyo1_1Kingaku8F
        '
        Me.txtFhyo1_1Kingaku8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku8F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku8F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku8F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8F.Location = New System.Drawing.Point(664, 456)
        Me.txtFhyo1_1Kingaku8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku8F.Name = "txtFhyo1_1Kingaku8F"
        Me.txtFhyo1_1Kingaku8F.ReadOnly = True
        Me.txtFhyo1_1Kingaku8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku8F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8F.TabIndex = 45
        Me.txtFhyo1_1Kingaku8F.TabStop = False
        Me.txtFhyo1_1Kingaku8F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku8F.Value = Nothing
        '
        'txtFhyo1_1Kingaku8E
        '
        Me.txtFhyo1_1Kingaku8E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku8E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku8E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku8E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8E.Location = New System.Drawing.Point(503, 456)
        Me.txtFhyo1_1Kingaku8E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku8E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku8E.Name = "txtFhyo1_1Kingaku8E"
        Me.txtFhyo1_1Kingaku8E.ReadOnly = True
        Me.txtFhyo1_1Kingaku8E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku8E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku8E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8E.TabIndex = 44
        Me.txtFhyo1_1Kingaku8E.TabStop = False
        Me.txtFhyo1_1Kingaku8E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku8E.Value = Nothing
        '
        'txtFhyo1_1Kingaku8D
        '
        Me.txtFhyo1_1Kingaku8D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku8D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku8D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8D.Location = New System.Drawing.Point(342, 456)
        Me.txtFhyo1_1Kingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku8D.Name = "txtFhyo1_1Kingaku8D"
        Me.txtFhyo1_1Kingaku8D.ReadOnly = True
        Me.txtFhyo1_1Kingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku8D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8D.TabIndex = 43
        Me.txtFhyo1_1Kingaku8D.TabStop = False
        Me.txtFhyo1_1Kingaku8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku8D.Value = Nothing
        '
        'txtFhyo1_1Kingaku8X
        '
        Me.txtFhyo1_1Kingaku8X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku8X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku8X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku8X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku8X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku8X.Location = New System.Drawing.Point(181, 456)
        Me.txtFhyo1_1Kingaku8X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku8X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku8X.Name = "txtFhyo1_1Kingaku8X"
        Me.txtFhyo1_1Kingaku8X.ReadOnly = True
        Me.txtFhyo1_1Kingaku8X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku8X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku8X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku8X.TabIndex = 42
        Me.txtFhyo1_1Kingaku8X.TabStop = False
        Me.txtFhyo1_1Kingaku8X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku8X.Value = Nothing
        '
        'txtFhyo1_1Kingaku5_2F
        '
        Me.txtFhyo1_1Kingaku5_2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5_2F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku5_2F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_2F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5_2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_2F.Location = New System.Drawing.Point(664, 334)
        Me.txtFhyo1_1Kingaku5_2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5_2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5_2F.Name = "txtFhyo1_1Kingaku5_2F"
        Me.txtFhyo1_1Kingaku5_2F.ReadOnly = True
        Me.txtFhyo1_1Kingaku5_2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5_2F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5_2F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_2F.TabIndex = 33
        Me.txtFhyo1_1Kingaku5_2F.TabStop = False
        Me.txtFhyo1_1Kingaku5_2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku5_2F.Value = Nothing
        '
        'txtFhyo1_1Kingaku5_1F
        '
        Me.txtFhyo1_1Kingaku5_1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5_1F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku5_1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_1Kingaku5_1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5_1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_1Kingaku5_1F.Location = New System.Drawing.Point(664, 293)
        Me.txtFhyo1_1Kingaku5_1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5_1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5_1F.Name = "txtFhyo1_1Kingaku5_1F"
        Me.txtFhyo1_1Kingaku5_1F.ReadOnly = True
        Me.txtFhyo1_1Kingaku5_1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5_1F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5_1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1F.TabIndex = 30
        Me.txtFhyo1_1Kingaku5_1F.TabStop = False
        Me.txtFhyo1_1Kingaku5_1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku5_1F.Value = Nothing
        '
        'txtFhyo1_1Kingaku5_1E
        '
        Me.txtFhyo1_1Kingaku5_1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_1Kingaku5_1E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1_1Kingaku5_1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku5_1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_1Kingaku5_1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1_1Kingaku5_1E.Location = New System.Drawing.Point(503, 293)
        Me.txtFhyo1_1Kingaku5_1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_1Kingaku5_1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_1Kingaku5_1E.Name = "txtFhyo1_1Kingaku5_1E"
        Me.txtFhyo1_1Kingaku5_1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_1Kingaku5_1E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_1Kingaku5_1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OutsideRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_1Kingaku5_1E.TabIndex = 29
        Me.txtFhyo1_1Kingaku5_1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo1_1Kingaku5_1E.Value = Nothing
        '
        'txtFhyo1_1Kingaku5_1D
        '
        Me.txtFhyo1_1Kingaku5_1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
