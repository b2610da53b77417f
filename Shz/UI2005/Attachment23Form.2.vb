Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input

Partial Public Class frmShzVR030Fuhyo23
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.txtFhyo2_3Kingaku14B.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku14B.Location = New System.Drawing.Point(161, 584)
        Me.txtFhyo2_3Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku14B.Name = "txtFhyo2_3Kingaku14B"
        Me.txtFhyo2_3Kingaku14B.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku14B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14B.TabIndex = 31
        Me.txtFhyo2_3Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku14B.Value = Nothing
        '
        'txtFhyo2_3Kingaku13B
        '
        Me.txtFhyo2_3Kingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku13B.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku13B.DisplayFormat = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku13B.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku13B.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku13B.Location = New System.Drawing.Point(161, 543)
        Me.txtFhyo2_3Kingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku13B.Name = "txtFhyo2_3Kingaku13B"
        Me.txtFhyo2_3Kingaku13B.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku13B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13B.TabIndex = 27
        Me.txtFhyo2_3Kingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku13B.Value = Nothing
        '
        'txtFhyo2_3Kingaku10B
        '
        Me.txtFhyo2_3Kingaku10B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku10B.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku10B.DisplayFormat = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10B.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku10B.Format = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10B.Location = New System.Drawing.Point(161, 420)
        Me.txtFhyo2_3Kingaku10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku10B.Name = "txtFhyo2_3Kingaku10B"
        Me.txtFhyo2_3Kingaku10B.ReadOnly = True
        Me.txtFhyo2_3Kingaku10B.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku10B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10B.TabIndex = 17
        Me.txtFhyo2_3Kingaku10B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku10B.Value = Nothing
        '
        'txtFhyo2_3Kingaku26A
        '
        Me.txtFhyo2_3Kingaku26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku26A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku26A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku26A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku26A.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku26A.Location = New System.Drawing.Point(8, 1076)
        Me.txtFhyo2_3Kingaku26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku26A.Name = "txtFhyo2_3Kingaku26A"
        Me.txtFhyo2_3Kingaku26A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku26A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku26A.TabIndex = 78
        Me.txtFhyo2_3Kingaku26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku26A.Value = Nothing
        '
        'txtFhyo2_3Kingaku25A
        '
        Me.txtFhyo2_3Kingaku25A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku25A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku25A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku25A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku25A.Format = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku25A.Location = New System.Drawing.Point(8, 1035)
        Me.txtFhyo2_3Kingaku25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku25A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku25A.Name = "txtFhyo2_3Kingaku25A"
        Me.txtFhyo2_3Kingaku25A.ReadOnly = True
        Me.txtFhyo2_3Kingaku25A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku25A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku25A.TabIndex = 74
        Me.txtFhyo2_3Kingaku25A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku25A.Value = Nothing
        '
        'txtFhyo2_3Kingaku24A
        '
        Me.txtFhyo2_3Kingaku24A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku24A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku24A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku24A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku24A.Format = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku24A.Location = New System.Drawing.Point(8, 994)
        Me.txtFhyo2_3Kingaku24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku24A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku24A.Name = "txtFhyo2_3Kingaku24A"
        Me.txtFhyo2_3Kingaku24A.ReadOnly = True
        Me.txtFhyo2_3Kingaku24A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku24A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku24A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku24A.TabIndex = 70
        Me.txtFhyo2_3Kingaku24A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku24A.Value = Nothing
        '
        'txtFhyo2_3Kingaku22A
        '
        Me.txtFhyo2_3Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku22A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku22A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku22A.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku22A.Location = New System.Drawing.Point(8, 912)
        Me.txtFhyo2_3Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku22A.Name = "txtFhyo2_3Kingaku22A"
        Me.txtFhyo2_3Kingaku22A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku22A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku22A.TabIndex = 62
        Me.txtFhyo2_3Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku22A.Value = Nothing
        '
        'txtFhyo2_3Kingaku21A
        '
        Me.txtFhyo2_3Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku21A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku21A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku21A.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku21A.Location = New System.Drawing.Point(8, 871)
        Me.txtFhyo2_3Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku21A.Name = "txtFhyo2_3Kingaku21A"
        Me.txtFhyo2_3Kingaku21A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku21A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku21A.TabIndex = 58
        Me.txtFhyo2_3Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku21A.Value = Nothing
        '
        'txtFhyo2_3Kingaku20A
        '
        Me.txtFhyo2_3Kingaku20A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku20A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku20A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku20A.Format = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku20A.Location = New System.Drawing.Point(8, 830)
        Me.txtFhyo2_3Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku20A.Name = "txtFhyo2_3Kingaku20A"
        Me.txtFhyo2_3Kingaku20A.ReadOnly = True
        Me.txtFhyo2_3Kingaku20A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku20A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku20A.TabIndex = 54
        Me.txtFhyo2_3Kingaku20A.TabStop = False
        Me.txtFhyo2_3Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku20A.Value = Nothing
        '
        'txtFhyo2_3Kingaku19A
        '
        Me.txtFhyo2_3Kingaku19A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku19A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku19A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku19A.Format = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku19A.Location = New System.Drawing.Point(8, 789)
        Me.txtFhyo2_3Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku19A.Name = "txtFhyo2_3Kingaku19A"
        Me.txtFhyo2_3Kingaku19A.ReadOnly = True
        Me.txtFhyo2_3Kingaku19A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku19A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku19A.TabIndex = 50
        Me.txtFhyo2_3Kingaku19A.TabStop = False
        Me.txtFhyo2_3Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku19A.Value = Nothing
        '
        'txtFhyo2_3Kingaku18A
        '
        Me.txtFhyo2_3Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku18A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku18A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku18A.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku18A.Location = New System.Drawing.Point(8, 748)
        Me.txtFhyo2_3Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku18A.Name = "txtFhyo2_3Kingaku18A"
        Me.txtFhyo2_3Kingaku18A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku18A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku18A.TabIndex = 46
        Me.txtFhyo2_3Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku18A.Value = Nothing
        '
        'txtFhyo2_3Kingaku17A
        '
        Me.txtFhyo2_3Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku17A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku17A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku17A.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku17A.Location = New System.Drawing.Point(8, 707)
        Me.txtFhyo2_3Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku17A.Name = "txtFhyo2_3Kingaku17A"
        Me.txtFhyo2_3Kingaku17A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku17A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku17A.TabIndex = 42
        Me.txtFhyo2_3Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku17A.Value = Nothing
        '
        'txtFhyo2_3Kingaku16A
        '
        Me.txtFhyo2_3Kingaku16A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku16A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku16A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku16A.Format = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku16A.Location = New System.Drawing.Point(8, 666)
        Me.txtFhyo2_3Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku16A.Name = "txtFhyo2_3Kingaku16A"
        Me.txtFhyo2_3Kingaku16A.ReadOnly = True
        Me.txtFhyo2_3Kingaku16A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku16A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku16A.TabIndex = 38
        Me.txtFhyo2_3Kingaku16A.TabStop = False
        Me.txtFhyo2_3Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku16A.Value = Nothing
        '
        'txtFhyo2_3Kingaku15A
        '
        Me.txtFhyo2_3Kingaku15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku15A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_3Kingaku15A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku15A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku15A.Format = New NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku15A.Location = New System.Drawing.Point(8, 625)
        Me.txtFhyo2_3Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku15A.Name = "txtFhyo2_3Kingaku15A"
        Me.txtFhyo2_3Kingaku15A.ReadOnly = True
        Me.txtFhyo2_3Kingaku15A.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.EraseEof, KeyActions.GotoNextControlOrLine, KeyActions.GotoPreviousControlOrLine})
        Me.txtFhyo2_3Kingaku15A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku15A.TabIndex = 34
        Me.txtFhyo2_3Kingaku15A.TabStop = False
        Me.txtFhyo2_3Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_3Kingaku15A.Value = Nothing
        '
        'txtFhyo2_3Kingaku14A
        '
        Me.txtFhyo2_3Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.HideContent
        Me.txtFhyo2_3Kingaku14A.DisplayFormat = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku14A.DropDown = New DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku14A.Format = New NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku14A.Location = New System.Drawing.Point(8, 584)
        Me.txtFhyo2_3Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku14A.Name = "txtFhyo2_3Kingaku14A"
    End Sub

End Class
