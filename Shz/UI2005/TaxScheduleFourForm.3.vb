Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class frmShz8PerFuhyo4
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo4Kingaku1C
        '
        Me.txtFhyo4Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku1C.Name = "txtFhyo4Kingaku1C"
        Me.txtFhyo4Kingaku1C.ReadOnly = True
        Me.txtFhyo4Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku1C.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1C.TabIndex = 2
        Me.txtFhyo4Kingaku1C.TabStop = False
        Me.txtFhyo4Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku1C.Value = Nothing
        '
        'txtFhyo4Kingaku1B
        '
        Me.txtFhyo4Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku1B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku1B.Location = New System.Drawing.Point(342, 37)
        Me.txtFhyo4Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku1B.Name = "txtFhyo4Kingaku1B"
        Me.txtFhyo4Kingaku1B.ReadOnly = True
        Me.txtFhyo4Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku1B.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1B.TabIndex = 1
        Me.txtFhyo4Kingaku1B.TabStop = False
        Me.txtFhyo4Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku1B.Value = Nothing
        '
        'txtFhyo4Kingaku1A
        '
        Me.txtFhyo4Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku1A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku1A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku1A.Location = New System.Drawing.Point(181, 37)
        Me.txtFhyo4Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku1A.Name = "txtFhyo4Kingaku1A"
        Me.txtFhyo4Kingaku1A.ReadOnly = True
        Me.txtFhyo4Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku1A.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku1A.TabIndex = 0
        Me.txtFhyo4Kingaku1A.TabStop = False
        Me.txtFhyo4Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku1A.Value = Nothing
        '
        'lblDescription
        '
        Appearance279.TextVAlignAsString = "Middle"
        Me.lblDescription.Appearance = Appearance279
        Me.lblDescription.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDescription.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription.JustifyPaddingLeft = 1
        Me.lblDescription.JustifyPaddingRight = 1
        Me.lblDescription.Location = New System.Drawing.Point(2, 2)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(582, 20)
        Me.lblDescription.TabIndex = 873
        Me.lblDescription.Text = "「①課税標準額」、「②消費税額」は【付表５-(２)】画面で入力してください。"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 22)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 872
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Style3
        Me.JalnorexLine8.Location = New System.Drawing.Point(499, 22)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 596)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine24.Location = New System.Drawing.Point(48, 514)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(774, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 472)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 432)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine21.TabIndex = 94
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 350)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine19.TabIndex = 92
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine17.Location = New System.Drawing.Point(47, 268)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine17.TabIndex = 80
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine14.Location = New System.Drawing.Point(47, 186)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine14.TabIndex = 74
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Style2_Black
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 104)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        '
        'txtFhyo4Kingaku3C
        '
        Me.txtFhyo4Kingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku3C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku3C.Location = New System.Drawing.Point(503, 112)
        Me.txtFhyo4Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku3C.Name = "txtFhyo4Kingaku3C"
        Me.txtFhyo4Kingaku3C.ReadOnly = True
        Me.txtFhyo4Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku3C.TabIndex = 10
        Me.txtFhyo4Kingaku3C.TabStop = False
        Me.txtFhyo4Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku3C.Value = Nothing
        '
        'txtFhyo4Kingaku3B
        '
        Me.txtFhyo4Kingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku3B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku3B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku3B.Location = New System.Drawing.Point(342, 112)
        Me.txtFhyo4Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku3B.Name = "txtFhyo4Kingaku3B"
        Me.txtFhyo4Kingaku3B.ReadOnly = True
        Me.txtFhyo4Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku3B.TabIndex = 9
        Me.txtFhyo4Kingaku3B.TabStop = False
        Me.txtFhyo4Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku3B.Value = Nothing
        '
        'txtFhyo4Kingaku3A
        '
        Me.txtFhyo4Kingaku3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku3A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku3A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku3A.Location = New System.Drawing.Point(181, 112)
        Me.txtFhyo4Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku3A.Name = "txtFhyo4Kingaku3A"
        Me.txtFhyo4Kingaku3A.ReadOnly = True
        Me.txtFhyo4Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku3A.TabIndex = 8
        Me.txtFhyo4Kingaku3A.TabStop = False
        Me.txtFhyo4Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku3A.Value = Nothing
        '
        'lblFhyo4Kingaku13x2
        '
        Appearance270.TextHAlignAsString = "Center"
        Appearance270.TextVAlignAsString = "Top"
        Me.lblFhyo4Kingaku13x2.Appearance = Appearance270
        Me.lblFhyo4Kingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4Kingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4Kingaku13x2.JustifyFull = True
        Me.lblFhyo4Kingaku13x2.JustifyPaddingLeft = 1
        Me.lblFhyo4Kingaku13x2.JustifyPaddingRight = 1
        Me.lblFhyo4Kingaku13x2.Location = New System.Drawing.Point(48, 534)
        Me.lblFhyo4Kingaku13x2.Name = "lblFhyo4Kingaku13x2"
        Me.lblFhyo4Kingaku13x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4Kingaku13x2.TabIndex = 870
        Me.lblFhyo4Kingaku13x2.Text = "（⑫-⑪）"
        '
        'lblFhyo4Kingaku13x1
        '
        Appearance273.TextHAlignAsString = "Center"
        Appearance273.TextVAlignAsString = "Middle"
        Me.lblFhyo4Kingaku13x1.Appearance = Appearance273
        Me.lblFhyo4Kingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4Kingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4Kingaku13x1.JustifyFull = True
        Me.lblFhyo4Kingaku13x1.JustifyPaddingLeft = 1
        Me.lblFhyo4Kingaku13x1.JustifyPaddingRight = 1
        Me.lblFhyo4Kingaku13x1.Location = New System.Drawing.Point(48, 516)
        Me.lblFhyo4Kingaku13x1.Name = "lblFhyo4Kingaku13x1"
        Me.lblFhyo4Kingaku13x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4Kingaku13x1.TabIndex = 869
        Me.lblFhyo4Kingaku13x1.Text = "合計差引税額"
        '
        'txtFhyo4Kingaku5C
        '
        Me.txtFhyo4Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku5C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku5C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku5C.Location = New System.Drawing.Point(503, 194)
        Me.txtFhyo4Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku5C.Name = "txtFhyo4Kingaku5C"
        Me.txtFhyo4Kingaku5C.ReadOnly = True
        Me.txtFhyo4Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku5C.TabIndex = 18
        Me.txtFhyo4Kingaku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku5C.Value = Nothing
        '
        'lblYen3
        '
        Appearance261.TextHAlignAsString = "Center"
        Appearance261.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance261
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(644, 23)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 868
        Me.lblYen3.Text = "円"
        '
        'txtFhyo4Kingaku5B
        '
        Me.txtFhyo4Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku5B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku5B.Location = New System.Drawing.Point(342, 194)
        Me.txtFhyo4Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku5B.Name = "txtFhyo4Kingaku5B"
        Me.txtFhyo4Kingaku5B.ReadOnly = True
        Me.txtFhyo4Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku5B.TabIndex = 17
        Me.txtFhyo4Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku5B.Value = Nothing
        '
        'txtFhyo4Kingaku5A
        '
        Me.txtFhyo4Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku5A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku5A.Location = New System.Drawing.Point(181, 194)
        Me.txtFhyo4Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku5A.Name = "txtFhyo4Kingaku5A"
        Me.txtFhyo4Kingaku5A.ReadOnly = True
        Me.txtFhyo4Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku5A.TabIndex = 16
        Me.txtFhyo4Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku5A.Value = Nothing
        '
        'lblYen1
        '
        Appearance262.TextHAlignAsString = "Center"
        Appearance262.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance262
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(319, 23)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 866
        Me.lblYen1.Text = "円"
        '
        'txtFhyo4Kingaku16D
        '
        Me.txtFhyo4Kingaku16D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku16D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku16D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4Kingaku16D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4Kingaku16D.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFhyo4Kingaku16D.Location = New System.Drawing.Point(664, 646)
        Me.txtFhyo4Kingaku16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4Kingaku16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4Kingaku16D.Name = "txtFhyo4Kingaku16D"
        Me.txtFhyo4Kingaku16D.ReadOnly = True
        Me.txtFhyo4Kingaku16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4Kingaku16D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4Kingaku16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoDetect, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4Kingaku16D.TabIndex = 50
        Me.txtFhyo4Kingaku16D.TabStop = False
        Me.txtFhyo4Kingaku16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4Kingaku16D.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border_Line
        Me.JalnorexLine41.Location = New System.Drawing.Point(500, 638)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine41.TabIndex = 80
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border_Line
        Me.JalnorexLine40.Location = New System.Drawing.Point(340, 638)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine40.TabIndex = 79
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border_Line
        Me.JalnorexLine39.Location = New System.Drawing.Point(179, 638)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(160, 40)
        Me.JalnorexLine39.TabIndex = 78
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo4Kingaku15D
        '
        Me.txtFhyo4Kingaku15D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku15D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4Kingaku15D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4Kingaku15D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4Kingaku15D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
