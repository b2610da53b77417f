Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine29.TabIndex = 962
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine28.Location = New System.Drawing.Point(460, 337)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine28.TabIndex = 961
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine27.Location = New System.Drawing.Point(317, 337)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine27.TabIndex = 960
        Me.JalnorexLine27.TabStop = False
        '
        'txtNogyoKazei5A
        '
        Me.txtNogyoKazei5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei5A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei5A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei5A.Location = New System.Drawing.Point(176, 345)
        Me.txtNogyoKazei5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei5A.Name = "txtNogyoKazei5A"
        Me.txtNogyoKazei5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei5A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei5A.TabIndex = 33
        Me.txtNogyoKazei5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei5A.Value = Nothing
        '
        'txtNogyoKazei4A
        '
        Me.txtNogyoKazei4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4A.Location = New System.Drawing.Point(176, 304)
        Me.txtNogyoKazei4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4A.Name = "txtNogyoKazei4A"
        Me.txtNogyoKazei4A.ReadOnly = True
        Me.txtNogyoKazei4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei4A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei4A.TabIndex = 27
        Me.txtNogyoKazei4A.TabStop = False
        Me.txtNogyoKazei4A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei4A.Value = Nothing
        '
        'txtNogyoKazei3E
        '
        Me.txtNogyoKazei3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3E.Location = New System.Drawing.Point(748, 222)
        Me.txtNogyoKazei3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3E.Name = "txtNogyoKazei3E"
        Me.txtNogyoKazei3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei3E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3E.TabIndex = 21
        Me.txtNogyoKazei3E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei3E.Value = Nothing
        '
        'txtNogyoKazei3D
        '
        Me.txtNogyoKazei3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3D.Location = New System.Drawing.Point(606, 222)
        Me.txtNogyoKazei3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3D.Name = "txtNogyoKazei3D"
        Me.txtNogyoKazei3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei3D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3D.TabIndex = 20
        Me.txtNogyoKazei3D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei3D.Value = Nothing
        '
        'txtNogyoKazei3C
        '
        Me.txtNogyoKazei3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei3C.Location = New System.Drawing.Point(462, 222)
        Me.txtNogyoKazei3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3C.Name = "txtNogyoKazei3C"
        Me.txtNogyoKazei3C.ReadOnly = True
        Me.txtNogyoKazei3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei3C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3C.TabIndex = 19
        Me.txtNogyoKazei3C.TabStop = False
        Me.txtNogyoKazei3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei3C.Value = Nothing
        '
        'txtNogyoKazei3B
        '
        Me.txtNogyoKazei3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3B.Location = New System.Drawing.Point(319, 222)
        Me.txtNogyoKazei3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3B.Name = "txtNogyoKazei3B"
        Me.txtNogyoKazei3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei3B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3B.TabIndex = 18
        Me.txtNogyoKazei3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei3B.Value = Nothing
        '
        'txtNogyoKazei3A
        '
        Me.txtNogyoKazei3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3A.Location = New System.Drawing.Point(176, 222)
        Me.txtNogyoKazei3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3A.Name = "txtNogyoKazei3A"
        Me.txtNogyoKazei3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei3A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3A.TabIndex = 17
        Me.txtNogyoKazei3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei3A.Value = Nothing
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine19.Location = New System.Drawing.Point(317, 132)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine19.TabIndex = 945
        Me.JalnorexLine19.TabStop = False
        '
        'txtNogyoKazei1E
        '
        Me.txtNogyoKazei1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1E.Location = New System.Drawing.Point(748, 106)
        Me.txtNogyoKazei1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1E.Name = "txtNogyoKazei1E"
        Me.txtNogyoKazei1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei1E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1E.TabIndex = 4
        Me.txtNogyoKazei1E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei1E.Value = Nothing
        '
        'txtNogyoKazei1D
        '
        Me.txtNogyoKazei1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1D.Location = New System.Drawing.Point(606, 106)
        Me.txtNogyoKazei1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1D.Name = "txtNogyoKazei1D"
        Me.txtNogyoKazei1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei1D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1D.TabIndex = 3
        Me.txtNogyoKazei1D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei1D.Value = Nothing
        '
        'txtNogyoKazei1C
        '
        Me.txtNogyoKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1C.Location = New System.Drawing.Point(462, 106)
        Me.txtNogyoKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1C.Name = "txtNogyoKazei1C"
        Me.txtNogyoKazei1C.ReadOnly = True
        Me.txtNogyoKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei1C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1C.TabIndex = 2
        Me.txtNogyoKazei1C.TabStop = False
        Me.txtNogyoKazei1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei1C.Value = Nothing
        '
        'txtNogyoKazei1B
        '
        Me.txtNogyoKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.txtNogyoKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1B.Location = New System.Drawing.Point(319, 106)
        Me.txtNogyoKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1B.Name = "txtNogyoKazei1B"
        Me.txtNogyoKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNogyoKazei1B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1B.TabIndex = 1
        Me.txtNogyoKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei1B.Value = Nothing
        '
        'AgriTax2KajiAInput
        '
        Me.AgriTax2KajiAInput.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AgriTax2KajiAInput.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefault
        Me.AgriTax2KajiAInput.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.AgriTax2KajiAInput.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.AgriTax2KajiAInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax2KajiAInput.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.AgriTax2KajiAInput.Location = New System.Drawing.Point(176, 140)
        Me.AgriTax2KajiAInput.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.AgriTax2KajiAInput.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.AgriTax2KajiAInput.Name = "txtNogyoKazei2KajiA"
        Me.AgriTax2KajiAInput.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.AgriTax2KajiAInput.Size = New System.Drawing.Size(138, 24)
        Me.AgriTax2KajiAInput.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.AgriTax2KajiAInput.TabIndex = 6
        Me.AgriTax2KajiAInput.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.AgriTax2KajiAInput.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.AgriTax2KajiAInput.Value = Nothing
        '
        'AgriTax6x2Label
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.AgriTax6x2Label.Appearance = Appearance1
        Me.AgriTax6x2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriTax6x2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax6x2Label.Location = New System.Drawing.Point(152, 378)
        Me.AgriTax6x2Label.Name = "lblNogyoKazei6x2"
        Me.AgriTax6x2Label.Size = New System.Drawing.Size(21, 40)
        Me.AgriTax6x2Label.TabIndex = 943
        Me.AgriTax6x2Label.Text = "⑥"
        '
        'AgriTax5x2Label
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.AgriTax5x2Label.Appearance = Appearance2
        Me.AgriTax5x2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriTax5x2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax5x2Label.Location = New System.Drawing.Point(152, 337)
        Me.AgriTax5x2Label.Name = "lblNogyoKazei5x2"
        Me.AgriTax5x2Label.Size = New System.Drawing.Size(21, 40)
        Me.AgriTax5x2Label.TabIndex = 942
        Me.AgriTax5x2Label.Text = "⑤"
        '
        'AgriTax4x2Label
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.AgriTax4x2Label.Appearance = Appearance3
        Me.AgriTax4x2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriTax4x2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax4x2Label.Location = New System.Drawing.Point(152, 296)
        Me.AgriTax4x2Label.Name = "lblNogyoKazei4x2"
        Me.AgriTax4x2Label.Size = New System.Drawing.Size(21, 40)
        Me.AgriTax4x2Label.TabIndex = 941
        Me.AgriTax4x2Label.Text = "④"
        '
        'AgriTax3x2Label
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.AgriTax3x2Label.Appearance = Appearance4
        Me.AgriTax3x2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgriTax3x2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax3x2Label.Location = New System.Drawing.Point(152, 214)
        Me.AgriTax3x2Label.Name = "lblNogyoKazei3x2"
        Me.AgriTax3x2Label.Size = New System.Drawing.Size(21, 40)
        Me.AgriTax3x2Label.TabIndex = 940
        Me.AgriTax3x2Label.Text = "③"
        '
        'AgriTax5x1Label
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.TextVAlignAsString = "Middle"
        Me.AgriTax5x1Label.Appearance = Appearance5
        Me.AgriTax5x1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax5x1Label.JustifyFull = True
        Me.AgriTax5x1Label.JustifyPaddingLeft = 2
        Me.AgriTax5x1Label.JustifyPaddingRight = 2
        Me.AgriTax5x1Label.Location = New System.Drawing.Point(112, 337)
        Me.AgriTax5x1Label.Name = "lblNogyoKazei5x1"
        Me.AgriTax5x1Label.Size = New System.Drawing.Size(39, 40)
        Me.AgriTax5x1Label.TabIndex = 938
        Me.AgriTax5x1Label.Text = "期首"
        '
        'AgriTax7x1Label
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.AgriTax7x1Label.Appearance = Appearance6
        Me.AgriTax7x1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax7x1Label.JustifyPaddingLeft = 2
        Me.AgriTax7x1Label.JustifyPaddingRight = 2
        Me.AgriTax7x1Label.Location = New System.Drawing.Point(28, 419)
        Me.AgriTax7x1Label.Name = "lblNogyoKazei7x1"
        Me.AgriTax7x1Label.Size = New System.Drawing.Size(123, 40)
        Me.AgriTax7x1Label.TabIndex = 937
        Me.AgriTax7x1Label.Text = "計"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine18.Location = New System.Drawing.Point(111, 377)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(923, 1)
    End Sub

End Class
