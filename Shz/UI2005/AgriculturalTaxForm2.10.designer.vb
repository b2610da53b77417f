Partial Public Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''インスタンスを初期化します
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtNogyoKazei27F
        '
        Me.txtNogyoKazei27F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei27F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27F.TabIndex = 121
        Me.txtNogyoKazei27F.TabStop = False
        Me.txtNogyoKazei27F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei27F.Value = Nothing
        '
        'txtNogyoKazei28F
        '
        Me.txtNogyoKazei28F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei28F.CalculateValue = 0D
        Me.txtNogyoKazei28F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNogyoKazei28F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei28F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei28F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei28F.Location = New System.Drawing.Point(891, 919)
        Me.txtNogyoKazei28F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28F.Name = "txtNogyoKazei28F"
        Me.txtNogyoKazei28F.ReadOnly = True
        Me.txtNogyoKazei28F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei28F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28F.TabIndex = 129
        Me.txtNogyoKazei28F.TabStop = False
        Me.txtNogyoKazei28F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei28F.Value = Nothing
        '
        'txtNogyoKazei29F
        '
        Me.txtNogyoKazei29F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei29F.CalculateValue = 0D
        Me.txtNogyoKazei29F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNogyoKazei29F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei29F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei29F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei29F.Location = New System.Drawing.Point(891, 960)
        Me.txtNogyoKazei29F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29F.Name = "txtNogyoKazei29F"
        Me.txtNogyoKazei29F.ReadOnly = True
        Me.txtNogyoKazei29F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei29F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei29F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29F.TabIndex = 137
        Me.txtNogyoKazei29F.TabStop = False
        Me.txtNogyoKazei29F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei29F.Value = Nothing
        '
        'txtNogyoKazei30F
        '
        Me.txtNogyoKazei30F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei30F.CalculateValue = 0D
        Me.txtNogyoKazei30F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNogyoKazei30F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei30F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei30F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei30F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei30F.Location = New System.Drawing.Point(891, 1001)
        Me.txtNogyoKazei30F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei30F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei30F.Name = "txtNogyoKazei30F"
        Me.txtNogyoKazei30F.ReadOnly = True
        Me.txtNogyoKazei30F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei30F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei30F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30F.TabIndex = 144
        Me.txtNogyoKazei30F.TabStop = False
        Me.txtNogyoKazei30F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei30F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei30F.Value = Nothing
        '
        'txtNogyoKazei15F
        '
        Me.txtNogyoKazei15F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei15F.CalculateValue = 0D
        Me.txtNogyoKazei15F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNogyoKazei15F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei15F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei15F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei15F.Location = New System.Drawing.Point(891, 386)
        Me.txtNogyoKazei15F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15F.Name = "txtNogyoKazei15F"
        Me.txtNogyoKazei15F.ReadOnly = True
        Me.txtNogyoKazei15F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei15F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei15F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15F.TabIndex = 71
        Me.txtNogyoKazei15F.TabStop = False
        Me.txtNogyoKazei15F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei15F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei15F.Value = Nothing
        '
        'txtNogyoKazei18F
        '
        Me.txtNogyoKazei18F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18F.CalculateValue = 0D
        Me.txtNogyoKazei18F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNogyoKazei18F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei18F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei18F.Location = New System.Drawing.Point(891, 509)
        Me.txtNogyoKazei18F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18F.Name = "txtNogyoKazei18F"
        Me.txtNogyoKazei18F.ReadOnly = True
        Me.txtNogyoKazei18F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei18F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei18F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18F.TabIndex = 84
        Me.txtNogyoKazei18F.TabStop = False
        Me.txtNogyoKazei18F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei18F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei18F.Value = Nothing
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine116.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine116.Location = New System.Drawing.Point(889, 542)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(143, 81)
        Me.JalnorexLine116.TabIndex = 1319
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine115.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine115.Location = New System.Drawing.Point(890, 829)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine115.TabIndex = 1320
        Me.JalnorexLine115.TabStop = False
        '
        'txtNogyoKazei31F
        '
        Me.txtNogyoKazei31F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31F.CalculateValue = 0D
        Me.txtNogyoKazei31F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNogyoKazei31F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31F.Location = New System.Drawing.Point(891, 1042)
        Me.txtNogyoKazei31F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31F.Name = "txtNogyoKazei31F"
        Me.txtNogyoKazei31F.ReadOnly = True
        Me.txtNogyoKazei31F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei31F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31F.TabIndex = 151
        Me.txtNogyoKazei31F.TabStop = False
        Me.txtNogyoKazei31F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei31F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei31F.Value = Nothing
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine114.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine114.Location = New System.Drawing.Point(889, 1075)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(143, 205)
        Me.JalnorexLine114.TabIndex = 1321
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Open
        Me.JalnorexLine121.LineWidth = 2
        Me.JalnorexLine121.Location = New System.Drawing.Point(1, 91)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(1175, 2)
        Me.JalnorexLine121.TabIndex = 1325
        Me.JalnorexLine121.TabStop = False
        '
        'lblInput2Bx3
        '
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Bottom"
        Me.lblInput2Bx3.Appearance = Appearance186
        Me.lblInput2Bx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Bx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Bx3.Location = New System.Drawing.Point(317, 74)
        Me.lblInput2Bx3.Name = "lblInput2Bx3"
        Me.lblInput2Bx3.Size = New System.Drawing.Size(141, 17)
        Me.lblInput2Bx3.TabIndex = 1330
        Me.lblInput2Bx3.Text = "Ｂ"
        '
        'lblInput2Cx1
        '
        Appearance187.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance187.TextHAlignAsString = "Center"
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblInput2Cx1.Appearance = Appearance187
        Me.lblInput2Cx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Cx1.Location = New System.Drawing.Point(460, 23)
        Me.lblInput2Cx1.Name = "lblInput2Cx1"
        Me.lblInput2Cx1.Size = New System.Drawing.Size(142, 19)
        Me.lblInput2Cx1.TabIndex = 1334
        Me.lblInput2Cx1.Text = "課税取引金額"
        '
        'lblInput2Dx2
        '
        Appearance188.TextHAlignAsString = "Center"
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblInput2Dx2.Appearance = Appearance188
        Me.lblInput2Dx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Dx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Dx2.Location = New System.Drawing.Point(605, 74)
        Me.lblInput2Dx2.Name = "lblInput2Dx2"
        Me.lblInput2Dx2.Size = New System.Drawing.Size(137, 17)
        Me.lblInput2Dx2.TabIndex = 1335
        Me.lblInput2Dx2.Text = "Ｄ"
        '
        'lblInput2Dx1
        '
        Appearance189.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance189.TextHAlignAsString = "Center"
        Appearance189.TextVAlignAsString = "Bottom"
        Me.lblInput2Dx1.Appearance = Appearance189
        Me.lblInput2Dx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Dx1.JustifyFull = True
        Me.lblInput2Dx1.JustifyPaddingLeft = 17
        Me.lblInput2Dx1.JustifyPaddingRight = 17
        Me.lblInput2Dx1.Location = New System.Drawing.Point(605, 43)
        Me.lblInput2Dx1.Name = "lblInput2Dx1"
        Me.lblInput2Dx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Dx1.TabIndex = 1336
        Me.lblInput2Dx1.Text = "課税仕入高"
        '
        'lblInput2Ex1
        '
        Appearance190.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ex1.Appearance = Appearance190
        Me.lblInput2Ex1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Ex1.JustifyFull = True
        Me.lblInput2Ex1.Location = New System.Drawing.Point(748, 41)
        Me.lblInput2Ex1.Name = "lblInput2Ex1"
        Me.lblInput2Ex1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Ex1.TabIndex = 1338
        Me.lblInput2Ex1.Text = "経過措置(8割控除)の"
        '
        'lblInput2Ex3
        '
        Appearance191.TextHAlignAsString = "Center"
        Appearance191.TextVAlignAsString = "Middle"
        Me.lblInput2Ex3.Appearance = Appearance191
        Me.lblInput2Ex3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ex3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Ex3.Location = New System.Drawing.Point(748, 74)
        Me.lblInput2Ex3.Name = "lblInput2Ex3"
        Me.lblInput2Ex3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput2Ex3.TabIndex = 1340
        Me.lblInput2Ex3.Text = "Ｅ"
        '
        'lblInput2Ex2
        '
        Appearance192.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ex2.Appearance = Appearance192
        Me.lblInput2Ex2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Ex2.JustifyFull = True
        Me.lblInput2Ex2.Location = New System.Drawing.Point(748, 57)
        Me.lblInput2Ex2.Name = "lblInput2Ex2"
        Me.lblInput2Ex2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Ex2.TabIndex = 1339
        Me.lblInput2Ex2.Text = "適用を受ける課税仕入高"
        '
        'lblInput2Fx1
        '
        Appearance193.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Bottom"
        Me.lblInput2Fx1.Appearance = Appearance193
        Me.lblInput2Fx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Fx1.JustifyFull = True
        Me.lblInput2Fx1.JustifyPaddingLeft = 17
        Me.lblInput2Fx1.JustifyPaddingRight = 17
        Me.lblInput2Fx1.Location = New System.Drawing.Point(890, 43)
        Me.lblInput2Fx1.Name = "lblInput2Fx1"
        Me.lblInput2Fx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Fx1.TabIndex = 1341
        Me.lblInput2Fx1.Text = "課税仕入高"
        '
        'lblInput2Fx3
        '
        Appearance194.TextHAlignAsString = "Center"
        Appearance194.TextVAlignAsString = "Middle"
        Me.lblInput2Fx3.Appearance = Appearance194
        Me.lblInput2Fx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Fx3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Fx3.Location = New System.Drawing.Point(890, 74)
        Me.lblInput2Fx3.Name = "lblInput2Fx3"
        Me.lblInput2Fx3.Size = New System.Drawing.Size(137, 17)
        Me.lblInput2Fx3.TabIndex = 1343
        Me.lblInput2Fx3.Text = "Ｆ"
        '
        'lblInput2Bx2
        '
        Appearance195.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance195.TextHAlignAsString = "Left"
        Appearance195.TextVAlignAsString = "Middle"
        Me.lblInput2Bx2.Appearance = Appearance195
        Me.lblInput2Bx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Bx2.Location = New System.Drawing.Point(316, 42)
        Me.lblInput2Bx2.Name = "lblInput2Bx2"
        Me.lblInput2Bx2.Size = New System.Drawing.Size(108, 23)
        Me.lblInput2Bx2.TabIndex = 1332
        Me.lblInput2Bx2.Text = "ならないもの"
        '
        'lblInput2Bx1
        '
        Appearance196.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance196.TextHAlignAsString = "Left"
        Appearance196.TextVAlignAsString = "Middle"
        Me.lblInput2Bx1.Appearance = Appearance196
        Me.lblInput2Bx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Bx1.Location = New System.Drawing.Point(315, 23)
        Me.lblInput2Bx1.Name = "lblInput2Bx1"
        Me.lblInput2Bx1.Size = New System.Drawing.Size(147, 19)
        Me.lblInput2Bx1.TabIndex = 1331
        Me.lblInput2Bx1.Text = "Ａのうち課税取引に"
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Open
        Me.JalnorexLine120.LineWidth = 2
        Me.JalnorexLine120.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(1175, 2)
        Me.JalnorexLine120.TabIndex = 1326
        Me.JalnorexLine120.TabStop = False
        '
        'lblInput2Cx3
        '
        Appearance197.TextHAlignAsString = "Center"
        Appearance197.TextVAlignAsString = "Middle"
        Me.lblInput2Cx3.Appearance = Appearance197
        Me.lblInput2Cx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Cx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Cx3.Location = New System.Drawing.Point(460, 74)
        Me.lblInput2Cx3.Name = "lblInput2Cx3"
        Me.lblInput2Cx3.Size = New System.Drawing.Size(142, 16)
        Me.lblInput2Cx3.TabIndex = 1344
        Me.lblInput2Cx3.Text = "Ｃ"
        '
        'lblInput2Cx2
        '
        Appearance198.TextHAlignAsString = "Center"
        Appearance198.TextVAlignAsString = "Middle"
        Me.lblInput2Cx2.Appearance = Appearance198
        Me.lblInput2Cx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Cx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Cx2.Location = New System.Drawing.Point(460, 42)
        Me.lblInput2Cx2.Name = "lblInput2Cx2"
        Me.lblInput2Cx2.Size = New System.Drawing.Size(142, 23)
        Me.lblInput2Cx2.TabIndex = 1345
        Me.lblInput2Cx2.Text = "（Ａ－Ｂ）"
        '
        'lblInput2Kamoku
        '
        Appearance199.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance199.TextHAlignAsString = "Center"
        Appearance199.TextVAlignAsString = "Middle"
        Me.lblInput2Kamoku.Appearance = Appearance199
        Me.lblInput2Kamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Kamoku.JustifyFull = True
        Me.lblInput2Kamoku.JustifyPaddingLeft = 30
        Me.lblInput2Kamoku.JustifyPaddingRight = 30
        Me.lblInput2Kamoku.Location = New System.Drawing.Point(2, 26)
        Me.lblInput2Kamoku.Name = "lblInput2Kamoku"
        Me.lblInput2Kamoku.Size = New System.Drawing.Size(171, 42)
        Me.lblInput2Kamoku.TabIndex = 1327
        Me.lblInput2Kamoku.Text = "科目"
        '
        'lblInput2Ax1
        '
        Appearance200.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance200.TextHAlignAsString = "Center"
        Appearance200.TextVAlignAsString = "Middle"
        Me.lblInput2Ax1.Appearance = Appearance200
        Me.lblInput2Ax1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Ax1.JustifyFull = True
        Me.lblInput2Ax1.JustifyPaddingLeft = 20
        Me.lblInput2Ax1.JustifyPaddingRight = 20
        Me.lblInput2Ax1.Location = New System.Drawing.Point(174, 36)
        Me.lblInput2Ax1.Name = "lblInput2Ax1"
        Me.lblInput2Ax1.Size = New System.Drawing.Size(142, 19)
        Me.lblInput2Ax1.TabIndex = 1328
        Me.lblInput2Ax1.Text = "決算額"
        '
        'lblInput2Ax2
        '
        Appearance201.TextHAlignAsString = "Center"
        Appearance201.TextVAlignAsString = "Bottom"
        Me.lblInput2Ax2.Appearance = Appearance201
        Me.lblInput2Ax2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ax2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Ax2.Location = New System.Drawing.Point(174, 74)
        Me.lblInput2Ax2.Name = "lblInput2Ax2"
        Me.lblInput2Ax2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput2Ax2.TabIndex = 1329
        Me.lblInput2Ax2.Text = "Ａ"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Open
        Me.JalnorexLine1.Location = New System.Drawing.Point(603, 9)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(573, 1)
        Me.JalnorexLine1.TabIndex = 1347
        Me.JalnorexLine1.TabStop = False
        '
        'lblInput2keigen8per
        '
        Appearance202.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance202.TextHAlignAsString = "Center"
        Appearance202.TextVAlignAsString = "Bottom"
        Me.lblInput2keigen8per.Appearance = Appearance202
        Me.lblInput2keigen8per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2keigen8per.JustifyFull = True
        Me.lblInput2keigen8per.JustifyPaddingLeft = 30
        Me.lblInput2keigen8per.JustifyPaddingRight = 30
        Me.lblInput2keigen8per.Location = New System.Drawing.Point(604, 11)
        Me.lblInput2keigen8per.Name = "lblInput2keigen8per"
        Me.lblInput2keigen8per.Size = New System.Drawing.Size(284, 18)
        Me.lblInput2keigen8per.TabIndex = 1348
        Me.lblInput2keigen8per.Text = "うち軽減税率6.24%適用分"
        '
        'lblInput2keigen10per
        '
        Appearance203.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance203.TextHAlignAsString = "Center"
        Appearance203.TextVAlignAsString = "Bottom"
        Me.lblInput2keigen10per.Appearance = Appearance203
        Me.lblInput2keigen10per.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2keigen10per.JustifyFull = True
        Me.lblInput2keigen10per.JustifyPaddingLeft = 30
        Me.lblInput2keigen10per.JustifyPaddingRight = 30
        Me.lblInput2keigen10per.Location = New System.Drawing.Point(889, 11)
        Me.lblInput2keigen10per.Name = "lblInput2keigen10per"
        Me.lblInput2keigen10per.Size = New System.Drawing.Size(285, 18)
        Me.lblInput2keigen10per.TabIndex = 1349
        Me.lblInput2keigen10per.Text = "うち標準税率7.8%適用分"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine10.Location = New System.Drawing.Point(173, 2)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 1280)
        Me.JalnorexLine10.TabIndex = 74
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 93)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1200)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine85.Location = New System.Drawing.Point(1032, 32)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(1, 1249)
        Me.JalnorexLine85.TabIndex = 1350
        Me.JalnorexLine85.TabStop = False
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine35)

    End Sub

End Class
