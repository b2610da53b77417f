Partial Public Class frmShzVR060KazeiShiire
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblGx4x1
        '
        Me.lblGx4x1.Location = New System.Drawing.Point(989, 33)
        Me.lblGx4x1.Name = "lblGx4x1"
        Me.lblGx4x1.Size = New System.Drawing.Size(140, 20)
        Me.lblGx4x1.TabIndex = 2027
        Me.lblGx4x1.Text = "経過措置(8割控除)の"
        '
        'lblGx4x2
        '
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblGx4x2.Appearance = Appearance23
        Me.lblGx4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGx4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGx4x2.JustifyFull = True
        Me.lblGx4x2.Location = New System.Drawing.Point(989, 53)
        Me.lblGx4x2.Name = "lblGx4x2"
        Me.lblGx4x2.Size = New System.Drawing.Size(140, 20)
        Me.lblGx4x2.TabIndex = 2026
        Me.lblGx4x2.Text = "適用を受ける課税仕入高"
        '
        'lblEx4x2
        '
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblEx4x2.Appearance = Appearance24
        Me.lblEx4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx4x2.JustifyFull = True
        Me.lblEx4x2.Location = New System.Drawing.Point(704, 53)
        Me.lblEx4x2.Name = "lblEx4x2"
        Me.lblEx4x2.Size = New System.Drawing.Size(140, 20)
        Me.lblEx4x2.TabIndex = 2025
        Me.lblEx4x2.Text = "適用を受ける課税仕入高"
        '
        'lblEx4x1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Bottom"
        Me.lblEx4x1.Appearance = Appearance25
        Me.lblEx4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx4x1.JustifyFull = True
        Me.lblEx4x1.Location = New System.Drawing.Point(704, 33)
        Me.lblEx4x1.Name = "lblEx4x1"
        Me.lblEx4x1.Size = New System.Drawing.Size(140, 20)
        Me.lblEx4x1.TabIndex = 2024
        Me.lblEx4x1.Text = "経過措置(8割控除)の"
        '
        'lblDx4
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblDx4.Appearance = Appearance26
        Me.lblDx4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx4.Location = New System.Drawing.Point(560, 34)
        Me.lblDx4.Name = "lblDx4"
        Me.lblDx4.Size = New System.Drawing.Size(141, 38)
        Me.lblDx4.TabIndex = 2023
        Me.lblDx4.Text = "課税仕入高"
        '
        'lblDEx4
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblDEx4.Appearance = Appearance27
        Me.lblDEx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDEx4.Location = New System.Drawing.Point(560, 11)
        Me.lblDEx4.Name = "lblDEx4"
        Me.lblDEx4.Size = New System.Drawing.Size(284, 20)
        Me.lblDEx4.TabIndex = 2021
        Me.lblDEx4.Text = "うち軽減税率6.24%適用分"
        '
        'txtKazeiShiireKingaku8G
        '
        Me.txtKazeiShiireKingaku8G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku8G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8G.Location = New System.Drawing.Point(990, 123)
        Me.txtKazeiShiireKingaku8G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8G.Name = "txtKazeiShiireKingaku8G"
        Me.txtKazeiShiireKingaku8G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku8G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku8G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8G.TabIndex = 40
        Me.txtKazeiShiireKingaku8G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku9G
        '
        Me.txtKazeiShiireKingaku9G.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku9G.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9G.Location = New System.Drawing.Point(990, 164)
        Me.txtKazeiShiireKingaku9G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9G.Name = "txtKazeiShiireKingaku9G"
        Me.txtKazeiShiireKingaku9G.ReadOnly = True
        Me.txtKazeiShiireKingaku9G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku9G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku9G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9G.TabIndex = 45
        Me.txtKazeiShiireKingaku9G.TabStop = False
        Me.txtKazeiShiireKingaku9G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku9G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku7G
        '
        Me.txtKazeiShiireKingaku7G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku7G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7G.Location = New System.Drawing.Point(990, 82)
        Me.txtKazeiShiireKingaku7G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7G.Name = "txtKazeiShiireKingaku7G"
        Me.txtKazeiShiireKingaku7G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku7G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku7G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7G.TabIndex = 35
        Me.txtKazeiShiireKingaku7G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku8F
        '
        Me.txtKazeiShiireKingaku8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku8F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku8F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku8F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku8F.Location = New System.Drawing.Point(848, 123)
        Me.txtKazeiShiireKingaku8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8F.Name = "txtKazeiShiireKingaku8F"
        Me.txtKazeiShiireKingaku8F.ReadOnly = True
        Me.txtKazeiShiireKingaku8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku8F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8F.TabIndex = 39
        Me.txtKazeiShiireKingaku8F.TabStop = False
        Me.txtKazeiShiireKingaku8F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku7F
        '
        Me.txtKazeiShiireKingaku7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku7F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku7F.Location = New System.Drawing.Point(848, 82)
        Me.txtKazeiShiireKingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7F.Name = "txtKazeiShiireKingaku7F"
        Me.txtKazeiShiireKingaku7F.ReadOnly = True
        Me.txtKazeiShiireKingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku7F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7F.TabIndex = 34
        Me.txtKazeiShiireKingaku7F.TabStop = False
        Me.txtKazeiShiireKingaku7F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeVertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(987, 32)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine64.TabIndex = 2006
        Me.JalnorexLine64.TabStop = False
        '
        'txtKazeiShiireKingaku8E
        '
        Me.txtKazeiShiireKingaku8E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku8E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8E.Location = New System.Drawing.Point(705, 123)
        Me.txtKazeiShiireKingaku8E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8E.Name = "txtKazeiShiireKingaku8E"
        Me.txtKazeiShiireKingaku8E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku8E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku8E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8E.TabIndex = 38
        Me.txtKazeiShiireKingaku8E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku8D
        '
        Me.txtKazeiShiireKingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8D.Location = New System.Drawing.Point(562, 123)
        Me.txtKazeiShiireKingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8D.Name = "txtKazeiShiireKingaku8D"
        Me.txtKazeiShiireKingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku8D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8D.TabIndex = 37
        Me.txtKazeiShiireKingaku8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku8D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku9E
        '
        Me.txtKazeiShiireKingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku9E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9E.Location = New System.Drawing.Point(705, 164)
        Me.txtKazeiShiireKingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9E.Name = "txtKazeiShiireKingaku9E"
        Me.txtKazeiShiireKingaku9E.ReadOnly = True
        Me.txtKazeiShiireKingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku9E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9E.TabIndex = 43
        Me.txtKazeiShiireKingaku9E.TabStop = False
        Me.txtKazeiShiireKingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku9E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku9D
        '
        Me.txtKazeiShiireKingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9D.Location = New System.Drawing.Point(562, 164)
        Me.txtKazeiShiireKingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9D.Name = "txtKazeiShiireKingaku9D"
        Me.txtKazeiShiireKingaku9D.ReadOnly = True
        Me.txtKazeiShiireKingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku9D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9D.TabIndex = 42
        Me.txtKazeiShiireKingaku9D.TabStop = False
        Me.txtKazeiShiireKingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku9D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku7E
        '
        Me.txtKazeiShiireKingaku7E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku7E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7E.Location = New System.Drawing.Point(705, 82)
        Me.txtKazeiShiireKingaku7E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7E.Name = "txtKazeiShiireKingaku7E"
        Me.txtKazeiShiireKingaku7E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku7E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku7E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7E.TabIndex = 33
        Me.txtKazeiShiireKingaku7E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku7D
        '
        Me.txtKazeiShiireKingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKazeiShiireKingaku7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7D.Location = New System.Drawing.Point(562, 82)
        Me.txtKazeiShiireKingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7D.Name = "txtKazeiShiireKingaku7D"
        Me.txtKazeiShiireKingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.AppendValue, GrapeCity.Win.Input.KeyActions.ValidateValue, GrapeCity.Win.Input.KeyActions.FocusPrevControl})
        Me.txtKazeiShiireKingaku7D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7D.TabIndex = 32
        Me.txtKazeiShiireKingaku7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku7D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeHorizon
        Me.JalnorexLine49.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(571, 1)
        Me.JalnorexLine49.TabIndex = 1976
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeVertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(415, 74)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine54.TabIndex = 2005
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeVertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(845, 10)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 187)
        Me.JalnorexLine11.TabIndex = 1978
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeVertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(702, 32)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 167)
        Me.JalnorexLine9.TabIndex = 1977
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeVertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(1130, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 194)
        Me.JalnorexLine42.TabIndex = 2004
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeHorizon
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine24.TabIndex = 1911
    End Sub

End Class
