Partial Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtNogyoKazei15C.TabStop = False
        Me.txtNogyoKazei15C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei15C.Value = Nothing
        '
        'txtNogyoKazei15A
        '
        Me.txtNogyoKazei15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15A.Location = New System.Drawing.Point(176, 756)
        Me.txtNogyoKazei15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei15A.Name = "txtNogyoKazei15A"
        Me.txtNogyoKazei15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei15A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15A.TabIndex = 76
        Me.txtNogyoKazei15A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei15A.Value = Nothing
        '
        'lblNogyoKazei15x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei15x2.Appearance = Appearance1
        Me.lblNogyoKazei15x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblNogyoKazei15x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei15x2.Location = New System.Drawing.Point(152, 748)
        Me.lblNogyoKazei15x2.Name = "lblNogyoKazei15x2"
        Me.lblNogyoKazei15x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei15x2.TabIndex = 1041
        Me.lblNogyoKazei15x2.Text = "⑮"
        '
        'lblNogyoKazei15x1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei15x1.Appearance = Appearance2
        Me.lblNogyoKazei15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei15x1.JustifyFull = True
        Me.lblNogyoKazei15x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei15x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei15x1.Location = New System.Drawing.Point(28, 748)
        Me.lblNogyoKazei15x1.Name = "lblNogyoKazei15x1"
        Me.lblNogyoKazei15x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei15x1.TabIndex = 1040
        Me.lblNogyoKazei15x1.Text = "諸材料費"
        '
        'txtNogyoKazei14E
        '
        Me.txtNogyoKazei14E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei14E.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei14E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14E.Location = New System.Drawing.Point(748, 715)
        Me.txtNogyoKazei14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei14E.Name = "txtNogyoKazei14E"
        Me.txtNogyoKazei14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei14E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14E.TabIndex = 74
        Me.txtNogyoKazei14E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei14E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei14E.Value = Nothing
        '
        'txtNogyoKazei14D
        '
        Me.txtNogyoKazei14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei14D.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei14D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14D.Location = New System.Drawing.Point(606, 715)
        Me.txtNogyoKazei14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei14D.Name = "txtNogyoKazei14D"
        Me.txtNogyoKazei14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei14D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14D.TabIndex = 73
        Me.txtNogyoKazei14D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei14D.Value = Nothing
        '
        'txtNogyoKazei14C
        '
        Me.txtNogyoKazei14C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei14C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei14C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei14C.Location = New System.Drawing.Point(462, 715)
        Me.txtNogyoKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei14C.Name = "txtNogyoKazei14C"
        Me.txtNogyoKazei14C.ReadOnly = True
        Me.txtNogyoKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei14C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14C.TabIndex = 72
        Me.txtNogyoKazei14C.TabStop = False
        Me.txtNogyoKazei14C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei14C.Value = Nothing
        '
        'txtNogyoKazei14A
        '
        Me.txtNogyoKazei14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei14A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei14A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei14A.Location = New System.Drawing.Point(176, 715)
        Me.txtNogyoKazei14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei14A.Name = "txtNogyoKazei14A"
        Me.txtNogyoKazei14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei14A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14A.TabIndex = 71
        Me.txtNogyoKazei14A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei14A.Value = Nothing
        '
        'lblNogyoKazei14x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei14x2.Appearance = Appearance3
        Me.lblNogyoKazei14x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblNogyoKazei14x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei14x2.Location = New System.Drawing.Point(152, 707)
        Me.lblNogyoKazei14x2.Name = "lblNogyoKazei14x2"
        Me.lblNogyoKazei14x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei14x2.TabIndex = 1034
        Me.lblNogyoKazei14x2.Text = "⑭"
        '
        'lblNogyoKazei14x1
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei14x1.Appearance = Appearance4
        Me.lblNogyoKazei14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei14x1.JustifyFull = True
        Me.lblNogyoKazei14x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei14x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei14x1.Location = New System.Drawing.Point(28, 707)
        Me.lblNogyoKazei14x1.Name = "lblNogyoKazei14x1"
        Me.lblNogyoKazei14x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei14x1.TabIndex = 1033
        Me.lblNogyoKazei14x1.Text = "農薬・衛生費"
        '
        'txtNogyoKazei13E
        '
        Me.txtNogyoKazei13E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei13E.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei13E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13E.Location = New System.Drawing.Point(748, 674)
        Me.txtNogyoKazei13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei13E.Name = "txtNogyoKazei13E"
        Me.txtNogyoKazei13E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei13E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei13E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13E.TabIndex = 69
        Me.txtNogyoKazei13E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei13E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei13E.Value = Nothing
        '
        'txtNogyoKazei13D
        '
        Me.txtNogyoKazei13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei13D.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei13D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13D.Location = New System.Drawing.Point(606, 674)
        Me.txtNogyoKazei13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei13D.Name = "txtNogyoKazei13D"
        Me.txtNogyoKazei13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei13D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13D.TabIndex = 68
        Me.txtNogyoKazei13D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei13D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei13D.Value = Nothing
        '
        'txtNogyoKazei13C
        '
        Me.txtNogyoKazei13C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei13C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei13C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei13C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei13C.Location = New System.Drawing.Point(462, 674)
        Me.txtNogyoKazei13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei13C.Name = "txtNogyoKazei13C"
        Me.txtNogyoKazei13C.ReadOnly = True
        Me.txtNogyoKazei13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei13C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13C.TabIndex = 67
        Me.txtNogyoKazei13C.TabStop = False
        Me.txtNogyoKazei13C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei13C.Value = Nothing
        '
        'txtNogyoKazei13A
        '
        Me.txtNogyoKazei13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei13A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei13A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei13A.Location = New System.Drawing.Point(176, 674)
        Me.txtNogyoKazei13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei13A.Name = "txtNogyoKazei13A"
        Me.txtNogyoKazei13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei13A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei13A.TabIndex = 66
        Me.txtNogyoKazei13A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei13A.Value = Nothing
        '
        'lblNogyoKazei13x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei13x2.Appearance = Appearance5
        Me.lblNogyoKazei13x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblNogyoKazei13x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei13x2.Location = New System.Drawing.Point(152, 666)
        Me.lblNogyoKazei13x2.Name = "lblNogyoKazei13x2"
        Me.lblNogyoKazei13x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei13x2.TabIndex = 1027
        Me.lblNogyoKazei13x2.Text = "⑬"
        '
        'lblNogyoKazei13x1
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei13x1.Appearance = Appearance6
        Me.lblNogyoKazei13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei13x1.JustifyFull = True
        Me.lblNogyoKazei13x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei13x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei13x1.Location = New System.Drawing.Point(28, 666)
        Me.lblNogyoKazei13x1.Name = "lblNogyoKazei13x1"
        Me.lblNogyoKazei13x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei13x1.TabIndex = 1026
        Me.lblNogyoKazei13x1.Text = "農具費"
        '
        'txtNogyoKazei12E
        '
        Me.txtNogyoKazei12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12E.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12E.Location = New System.Drawing.Point(748, 633)
        Me.txtNogyoKazei12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei12E.Name = "txtNogyoKazei12E"
        Me.txtNogyoKazei12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei12E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12E.TabIndex = 64
        Me.txtNogyoKazei12E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei12E.Value = Nothing
        '
        'txtNogyoKazei12D
        '
        Me.txtNogyoKazei12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12D.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12D.Location = New System.Drawing.Point(606, 633)
        Me.txtNogyoKazei12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei12D.Name = "txtNogyoKazei12D"
        Me.txtNogyoKazei12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei12D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12D.TabIndex = 63
        Me.txtNogyoKazei12D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei12D.Value = Nothing
        '
        'txtNogyoKazei12C
        '
        Me.txtNogyoKazei12C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei12C.Location = New System.Drawing.Point(462, 633)
        Me.txtNogyoKazei12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei12C.Name = "txtNogyoKazei12C"
        Me.txtNogyoKazei12C.ReadOnly = True
        Me.txtNogyoKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei12C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12C.TabIndex = 62
        Me.txtNogyoKazei12C.TabStop = False
        Me.txtNogyoKazei12C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei12C.Value = Nothing
        '
        'txtNogyoKazei12B
        '
        Me.txtNogyoKazei12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei12B.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNogyoKazei12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei12B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei12B.Location = New System.Drawing.Point(319, 633)
        Me.txtNogyoKazei12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtNogyoKazei12B.Name = "txtNogyoKazei12B"
    End Sub
End Class
