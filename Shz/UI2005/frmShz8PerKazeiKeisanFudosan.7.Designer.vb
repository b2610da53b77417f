Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim JalnorexLabelAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelAppearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFudosanKazei7A
        '
        Me.txtFudosanKazei7A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei7A.Value = Nothing
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(27, 352)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine20.TabIndex = 1221
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(27, 311)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine18.TabIndex = 1212
        Me.JalnorexLine18.TabStop = False
        '
        'txtFudosanKazei5B
        '
        Me.txtFudosanKazei5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5B.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditThenEmpty
        Me.txtFudosanKazei5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.Location = New System.Drawing.Point(319, 238)
        Me.txtFudosanKazei5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5B.Name = "txtFudosanKazei5B"
        Me.txtFudosanKazei5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei5B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.TabIndex = 39
        Me.txtFudosanKazei5B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5B.Value = Nothing
        '
        'txtFudosanKazei5C
        '
        Me.txtFudosanKazei5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5C.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditThenEmpty
        Me.txtFudosanKazei5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5C.Location = New System.Drawing.Point(462, 238)
        Me.txtFudosanKazei5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5C.Name = "txtFudosanKazei5C"
        Me.txtFudosanKazei5C.ReadOnly = True
        Me.txtFudosanKazei5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei5C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.TabIndex = 40
        Me.txtFudosanKazei5C.TabStop = False
        Me.txtFudosanKazei5C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5C.Value = Nothing
        '
        'txtFudosanKazei5E
        '
        Me.txtFudosanKazei5E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5E.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditThenEmpty
        Me.txtFudosanKazei5E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5E.Location = New System.Drawing.Point(748, 238)
        Me.txtFudosanKazei5E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5E.Name = "txtFudosanKazei5E"
        Me.txtFudosanKazei5E.ReadOnly = True
        Me.txtFudosanKazei5E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei5E.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5E.TabIndex = 42
        Me.txtFudosanKazei5E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5E.Value = Nothing
        '
        'txtFudosanKazei5D
        '
        Me.txtFudosanKazei5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5D.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditThenEmpty
        Me.txtFudosanKazei5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5D.Location = New System.Drawing.Point(605, 238)
        Me.txtFudosanKazei5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5D.Name = "txtFudosanKazei5D"
        Me.txtFudosanKazei5D.ReadOnly = True
        Me.txtFudosanKazei5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei5D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5D.TabIndex = 41
        Me.txtFudosanKazei5D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5D.Value = Nothing
        '
        'txtFudosanKazei6A
        '
        Me.txtFudosanKazei6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei6A.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditThenEmpty
        Me.txtFudosanKazei6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei6A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei6A.Location = New System.Drawing.Point(176, 279)
        Me.txtFudosanKazei6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei6A.Name = "txtFudosanKazei6A"
        Me.txtFudosanKazei6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei6A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei6A.TabIndex = 43
        Me.txtFudosanKazei6A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei6A.Value = Nothing
        '
        'txtFudosanKazei5A
        '
        Me.txtFudosanKazei5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5A.ClearAction = GrapeCity.Win.Input.ClearAction.UndoEditThenEmpty
        Me.txtFudosanKazei5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5A.Location = New System.Drawing.Point(176, 238)
        Me.txtFudosanKazei5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5A.Name = "txtFudosanKazei5A"
        Me.txtFudosanKazei5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei5A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5A.TabIndex = 38
        Me.txtFudosanKazei5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5A.Value = Nothing
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(27, 270)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine17.TabIndex = 1209
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine37.Location = New System.Drawing.Point(745, 353)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine37.TabIndex = 1194
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine34.Location = New System.Drawing.Point(745, 394)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(142, 38)
        Me.JalnorexLine34.TabIndex = 1194
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine36.Location = New System.Drawing.Point(603, 353)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine36.TabIndex = 1194
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine33.Location = New System.Drawing.Point(602, 394)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(142, 38)
        Me.JalnorexLine33.TabIndex = 1194
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine30.Location = New System.Drawing.Point(745, 271)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(142, 38)
        Me.JalnorexLine30.TabIndex = 1194
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine35.Location = New System.Drawing.Point(459, 353)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine35.TabIndex = 1194
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine32.Location = New System.Drawing.Point(459, 394)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(142, 38)
        Me.JalnorexLine32.TabIndex = 1194
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine29.Location = New System.Drawing.Point(602, 271)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(142, 38)
        Me.JalnorexLine29.TabIndex = 1194
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine28.Location = New System.Drawing.Point(460, 271)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(142, 38)
        Me.JalnorexLine28.TabIndex = 1194
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inbox
        Me.JalnorexLine31.Location = New System.Drawing.Point(316, 312)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine31.TabIndex = 1193
        Me.JalnorexLine31.TabStop = False
        '
        'lblFudosanKazei14
        '
        JalnorexLabelAppearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance1.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei14.Appearance = JalnorexLabelAppearance1
        Me.lblFudosanKazei14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei14.JustifyFull = True
        Me.lblFudosanKazei14.JustifyPaddingLeft = 2
        Me.lblFudosanKazei14.JustifyPaddingRight = 2
        Me.lblFudosanKazei14.Location = New System.Drawing.Point(30, 607)
        Me.lblFudosanKazei14.Name = "lblFudosanKazei14"
        Me.lblFudosanKazei14.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei14.TabIndex = 900
        Me.lblFudosanKazei14.Text = "　計　"
        '
        'lblFudosanKazei13
        '
        JalnorexLabelAppearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance2.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei13.Appearance = JalnorexLabelAppearance2
        Me.lblFudosanKazei13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei13.JustifyFull = True
        Me.lblFudosanKazei13.JustifyPaddingLeft = 2
        Me.lblFudosanKazei13.JustifyPaddingRight = 2
        Me.lblFudosanKazei13.Location = New System.Drawing.Point(29, 566)
        Me.lblFudosanKazei13.Name = "lblFudosanKazei13"
        Me.lblFudosanKazei13.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei13.TabIndex = 900
        Me.lblFudosanKazei13.Text = "その他の経費"
        '
        'lblFudosanKazei11
        '
        JalnorexLabelAppearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance3.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei11.Appearance = JalnorexLabelAppearance3
        Me.lblFudosanKazei11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei11.JustifyFull = True
        Me.lblFudosanKazei11.JustifyPaddingLeft = 2
        Me.lblFudosanKazei11.JustifyPaddingRight = 2
        Me.lblFudosanKazei11.Location = New System.Drawing.Point(29, 484)
        Me.lblFudosanKazei11.Name = "lblFudosanKazei11"
        Me.lblFudosanKazei11.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei11.TabIndex = 900
        Me.lblFudosanKazei11.Text = "給料賃金"
        '
        'lblFudosanKazei10
        '
        JalnorexLabelAppearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance4.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei10.Appearance = JalnorexLabelAppearance4
        Me.lblFudosanKazei10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei10.JustifyFull = True
        Me.lblFudosanKazei10.JustifyPaddingLeft = 2
        Me.lblFudosanKazei10.JustifyPaddingRight = 2
        Me.lblFudosanKazei10.Location = New System.Drawing.Point(30, 444)
        Me.lblFudosanKazei10.Name = "lblFudosanKazei10"
        Me.lblFudosanKazei10.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei10.TabIndex = 900
        Me.lblFudosanKazei10.Text = "地代家賃"
        '
        'lblFudosanKazei9
        '
        JalnorexLabelAppearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance5.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei9.Appearance = JalnorexLabelAppearance5
        Me.lblFudosanKazei9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei9.JustifyFull = True
        Me.lblFudosanKazei9.JustifyPaddingLeft = 2
        Me.lblFudosanKazei9.JustifyPaddingRight = 2
        Me.lblFudosanKazei9.Location = New System.Drawing.Point(29, 402)
        Me.lblFudosanKazei9.Name = "lblFudosanKazei9"
        Me.lblFudosanKazei9.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei9.TabIndex = 900
        Me.lblFudosanKazei9.Text = "借入金利子"
        '
        'lblFudosanKazei8
        '
        JalnorexLabelAppearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance6.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei8.Appearance = JalnorexLabelAppearance6
        Me.lblFudosanKazei8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei8.JustifyFull = True
        Me.lblFudosanKazei8.JustifyPaddingLeft = 2
        Me.lblFudosanKazei8.JustifyPaddingRight = 2
        Me.lblFudosanKazei8.Location = New System.Drawing.Point(29, 361)
        Me.lblFudosanKazei8.Name = "lblFudosanKazei8"
        Me.lblFudosanKazei8.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei8.TabIndex = 900
        Me.lblFudosanKazei8.Text = "減価償却費"
        '
        'lblFudosanKazei7
        '
        JalnorexLabelAppearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance7.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei7.Appearance = JalnorexLabelAppearance7
        Me.lblFudosanKazei7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei7.JustifyFull = True
        Me.lblFudosanKazei7.JustifyPaddingLeft = 2
        Me.lblFudosanKazei7.JustifyPaddingRight = 2
        Me.lblFudosanKazei7.Location = New System.Drawing.Point(30, 321)
        Me.lblFudosanKazei7.Name = "lblFudosanKazei7"
        Me.lblFudosanKazei7.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei7.TabIndex = 900
        Me.lblFudosanKazei7.Text = "修繕費"
        '
        'lblFudosanKazei6
        '
        JalnorexLabelAppearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance8.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei6.Appearance = JalnorexLabelAppearance8
        Me.lblFudosanKazei6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei6.JustifyFull = True
        Me.lblFudosanKazei6.JustifyPaddingLeft = 2
        Me.lblFudosanKazei6.JustifyPaddingRight = 2
        Me.lblFudosanKazei6.Location = New System.Drawing.Point(29, 279)
        Me.lblFudosanKazei6.Name = "lblFudosanKazei6"
        Me.lblFudosanKazei6.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei6.TabIndex = 900
        Me.lblFudosanKazei6.Text = "損害保険料"
        '
        'lblFudosanKazei5
        '
        JalnorexLabelAppearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLabelAppearance9.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei5.Appearance = JalnorexLabelAppearance9
        Me.lblFudosanKazei5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei5.JustifyFull = True
        Me.lblFudosanKazei5.JustifyPaddingLeft = 2
        Me.lblFudosanKazei5.JustifyPaddingRight = 2
        Me.lblFudosanKazei5.Location = New System.Drawing.Point(29, 238)
        Me.lblFudosanKazei5.Name = "lblFudosanKazei5"
        Me.lblFudosanKazei5.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei5.TabIndex = 900
        Me.lblFudosanKazei5.Text = "租税公課"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Perimeter
        Me.JalnorexLine38.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(889, 682)
        Me.JalnorexLine38.TabIndex = 1264
        Me.JalnorexLine38.TabStop = False
        '
        'frmShz8PerKazeiKeisanFudosan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbtFudosanKazeiZeiTekiyoKbn)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblShotokuShurui)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerKazeiKeisanFudosan"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblShotokuShurui, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.gpbtFudosanKazeiZeiTekiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbtFudosanKazeiZeiTekiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbtFudosanKazeiZeiTekiyoKbn.ResumeLayout(False)
        CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFudosanKazeiName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
