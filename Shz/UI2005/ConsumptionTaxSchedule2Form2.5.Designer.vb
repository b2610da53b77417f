Partial Public Class frmShzVR051Fuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'pnlKingaku
        '
        pnlKingaku.Controls.Add(Me.JalnorexLine121)
        pnlKingaku.Controls.Add(Me.JalnorexLine128)
        pnlKingaku.Controls.Add(Me.JalnorexLine136)
        pnlKingaku.Controls.Add(Me.JalnorexLine120)
        pnlKingaku.Controls.Add(Me.JalnorexLine127)
        pnlKingaku.Controls.Add(Me.JalnorexLine134)
        pnlKingaku.Controls.Add(Me.JalnorexLine135)
        pnlKingaku.Controls.Add(Me.JalnorexLine123)
        pnlKingaku.Controls.Add(Me.JalnorexLine122)
        pnlKingaku.Controls.Add(Me.JalnorexLine129)
        pnlKingaku.Controls.Add(Me.JalnorexLine137)
        pnlKingaku.Controls.Add(Me.JalnorexLine130)
        pnlKingaku.Controls.Add(Me.JalnorexLine124)
        pnlKingaku.Controls.Add(Me.JalnorexLine125)
        pnlKingaku.Controls.Add(Me.JalnorexLine132)
        pnlKingaku.Controls.Add(Me.JalnorexLine131)
        pnlKingaku.Controls.Add(Me.JalnorexLine138)
        pnlKingaku.Controls.Add(Me.JalnorexLine139)
        pnlKingaku.Controls.Add(Me.JalnorexLine72)
        pnlKingaku.Controls.Add(Me.JalnorexLine73)
        pnlKingaku.Location = New System.Drawing.Point(368, 1)
        pnlKingaku.Name = "pnlKingaku"
        pnlKingaku.Size = New System.Drawing.Size(575, 1192)
        pnlKingaku.TabIndex = 2
        '
        'txtFhyo2_1Kingaku12F
        '
        Me.txtFhyo2_1Kingaku12F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku12F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku12F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku12F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku12F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku12F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12F.Location = New System.Drawing.Point(432, 502)
        Me.txtFhyo2_1Kingaku12F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku12F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku12F.Name = "txtFhyo2_1Kingaku12F"
        Me.txtFhyo2_1Kingaku12F.ReadOnly = True
        Me.txtFhyo2_1Kingaku12F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku12F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku12F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12F.TabIndex = 27
        Me.txtFhyo2_1Kingaku12F.TabStop = False
        Me.txtFhyo2_1Kingaku12F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku12F.Value = Nothing
        '
        'txtFhyo2_1Kingaku11F
        '
        Me.txtFhyo2_1Kingaku11F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku11F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku11F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku11F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku11F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11F.Location = New System.Drawing.Point(432, 461)
        Me.txtFhyo2_1Kingaku11F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku11F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku11F.Name = "txtFhyo2_1Kingaku11F"
        Me.txtFhyo2_1Kingaku11F.ReadOnly = True
        Me.txtFhyo2_1Kingaku11F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku11F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku11F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11F.TabIndex = 23
        Me.txtFhyo2_1Kingaku11F.TabStop = False
        Me.txtFhyo2_1Kingaku11F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku11F.Value = Nothing
        '
        'txtFhyo2_1Kingaku12X
        '
        Me.txtFhyo2_1Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku12X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12X.Location = New System.Drawing.Point(3, 502)
        Me.txtFhyo2_1Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku12X.Name = "txtFhyo2_1Kingaku12X"
        Me.txtFhyo2_1Kingaku12X.ReadOnly = True
        Me.txtFhyo2_1Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku12X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12X.TabIndex = 24
        Me.txtFhyo2_1Kingaku12X.TabStop = False
        Me.txtFhyo2_1Kingaku12X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku12X.Value = Nothing
        '
        'txtFhyo2_1Kingaku11X
        '
        Me.txtFhyo2_1Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku11X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku11X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11X.Location = New System.Drawing.Point(3, 461)
        Me.txtFhyo2_1Kingaku11X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku11X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku11X.Name = "txtFhyo2_1Kingaku11X"
        Me.txtFhyo2_1Kingaku11X.ReadOnly = True
        Me.txtFhyo2_1Kingaku11X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku11X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku11X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11X.TabIndex = 20
        Me.txtFhyo2_1Kingaku11X.TabStop = False
        Me.txtFhyo2_1Kingaku11X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku11X.Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine70.Location = New System.Drawing.Point(0, 1108)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine70.TabIndex = 905
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(0, 1149)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine64.TabIndex = 904
        Me.JalnorexLine64.TabStop = False
        '
        'txtFhyo2_1Kingaku25X
        '
        Me.txtFhyo2_1Kingaku25X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku25X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku25X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku25X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku25X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku25X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku25X.Location = New System.Drawing.Point(3, 1035)
        Me.txtFhyo2_1Kingaku25X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku25X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku25X.Name = "txtFhyo2_1Kingaku25X"
        Me.txtFhyo2_1Kingaku25X.ReadOnly = True
        Me.txtFhyo2_1Kingaku25X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku25X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku25X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25X.TabIndex = 74
        Me.txtFhyo2_1Kingaku25X.TabStop = False
        Me.txtFhyo2_1Kingaku25X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku25X.Value = Nothing
        '
        'txtFhyo2_1Kingaku25F
        '
        Me.txtFhyo2_1Kingaku25F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku25F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku25F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku25F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku25F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku25F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku25F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku25F.Location = New System.Drawing.Point(432, 1035)
        Me.txtFhyo2_1Kingaku25F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku25F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku25F.Name = "txtFhyo2_1Kingaku25F"
        Me.txtFhyo2_1Kingaku25F.ReadOnly = True
        Me.txtFhyo2_1Kingaku25F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku25F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku25F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25F.TabIndex = 77
        Me.txtFhyo2_1Kingaku25F.TabStop = False
        Me.txtFhyo2_1Kingaku25F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku25F.Value = Nothing
        '
        'txtFhyo2_1Kingaku25E
        '
        Me.txtFhyo2_1Kingaku25E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku25E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku25E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku25E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku25E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku25E.Location = New System.Drawing.Point(289, 1035)
        Me.txtFhyo2_1Kingaku25E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku25E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku25E.Name = "txtFhyo2_1Kingaku25E"
        Me.txtFhyo2_1Kingaku25E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku25E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku25E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25E.TabIndex = 76
        Me.txtFhyo2_1Kingaku25E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku25E.Value = Nothing
        '
        'txtFhyo2_1Kingaku25D
        '
        Me.txtFhyo2_1Kingaku25D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku25D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku25D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku25D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku25D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku25D.Location = New System.Drawing.Point(146, 1035)
        Me.txtFhyo2_1Kingaku25D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku25D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku25D.Name = "txtFhyo2_1Kingaku25D"
        Me.txtFhyo2_1Kingaku25D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku25D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku25D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku25D.TabIndex = 75
        Me.txtFhyo2_1Kingaku25D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku25D.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine56.TabIndex = 903
        Me.JalnorexLine56.TabStop = False
        '
        'txtFhyo2_1Kingaku9E
        '
        Me.txtFhyo2_1Kingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9E.Location = New System.Drawing.Point(289, 379)
        Me.txtFhyo2_1Kingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku9E.Name = "txtFhyo2_1Kingaku9E"
        Me.txtFhyo2_1Kingaku9E.ReadOnly = True
        Me.txtFhyo2_1Kingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku9E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9E.TabIndex = 14
        Me.txtFhyo2_1Kingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku9E.Value = Nothing
        '
        'txtFhyo2_1Kingaku9D
        '
        Me.txtFhyo2_1Kingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9D.Location = New System.Drawing.Point(146, 379)
        Me.txtFhyo2_1Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku9D.Name = "txtFhyo2_1Kingaku9D"
        Me.txtFhyo2_1Kingaku9D.ReadOnly = True
        Me.txtFhyo2_1Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku9D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9D.TabIndex = 13
        Me.txtFhyo2_1Kingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku9D.Value = Nothing
        '
        'txtFhyo2_1Kingaku1E
        '
        Me.txtFhyo2_1Kingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku1E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1E.Location = New System.Drawing.Point(289, 57)
        Me.txtFhyo2_1Kingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku1E.Name = "txtFhyo2_1Kingaku1E"
        Me.txtFhyo2_1Kingaku1E.ReadOnly = True
        Me.txtFhyo2_1Kingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku1E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1E.TabIndex = 3
        Me.txtFhyo2_1Kingaku1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku1E.Value = Nothing
        '
        'txtFhyo2_1Kingaku1D
        '
        Me.txtFhyo2_1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1D.Location = New System.Drawing.Point(146, 57)
        Me.txtFhyo2_1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku1D.Name = "txtFhyo2_1Kingaku1D"
        Me.txtFhyo2_1Kingaku1D.ReadOnly = True
        Me.txtFhyo2_1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku1D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1D.TabIndex = 2
        Me.txtFhyo2_1Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_1Kingaku1D.Value = Nothing
        '
        'txtFhyo2_1Kingaku14X
        '
        Me.txtFhyo2_1Kingaku14X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku14X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku14X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2_1Kingaku14X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku14X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku14X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku14X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku14X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku14X.Location = New System.Drawing.Point(3, 584)
        Me.txtFhyo2_1Kingaku14X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub

End Class
