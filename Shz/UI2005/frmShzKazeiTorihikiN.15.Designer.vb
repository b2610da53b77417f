Partial Public Class frmShzKazeiTorihikiN
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtZatsushunyuC
        '
        Me.txtZatsushunyuC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZatsushunyuC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZatsushunyuC.Name = "txtZatsushunyuC"
        Me.txtZatsushunyuC.ReadOnly = True
        Me.txtZatsushunyuC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZatsushunyuC.Size = New System.Drawing.Size(160, 21)
        Me.txtZatsushunyuC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtZatsushunyuC.TabIndex = 12
        Me.txtZatsushunyuC.TabStop = False
        Me.txtZatsushunyuC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZatsushunyuC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZatsushunyuC.Value = Nothing
        '
        'txtJigyoSyohiB
        '
        Me.txtJigyoSyohiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoSyohiB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtJigyoSyohiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoSyohiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoSyohiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoSyohiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoSyohiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJigyoSyohiB.Location = New System.Drawing.Point(382, 69)
        Me.txtJigyoSyohiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoSyohiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoSyohiB.Name = "txtJigyoSyohiB"
        Me.txtJigyoSyohiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoSyohiB.Size = New System.Drawing.Size(160, 21)
        Me.txtJigyoSyohiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoSyohiB.TabIndex = 8
        Me.txtJigyoSyohiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoSyohiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoSyohiB.Value = Nothing
        '
        'txtJigyoSyohiA
        '
        Me.txtJigyoSyohiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoSyohiA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtJigyoSyohiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoSyohiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoSyohiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoSyohiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoSyohiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJigyoSyohiA.Location = New System.Drawing.Point(219, 69)
        Me.txtJigyoSyohiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoSyohiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoSyohiA.Name = "txtJigyoSyohiA"
        Me.txtJigyoSyohiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoSyohiA.Size = New System.Drawing.Size(160, 21)
        Me.txtJigyoSyohiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoSyohiA.TabIndex = 7
        Me.txtJigyoSyohiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoSyohiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoSyohiA.Value = Nothing
        '
        'txtKajiSyohiC
        '
        Me.txtKajiSyohiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKajiSyohiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKajiSyohiC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKajiSyohiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKajiSyohiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKajiSyohiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKajiSyohiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKajiSyohiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKajiSyohiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKajiSyohiC.Location = New System.Drawing.Point(545, 45)
        Me.txtKajiSyohiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKajiSyohiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKajiSyohiC.Name = "txtKajiSyohiC"
        Me.txtKajiSyohiC.ReadOnly = True
        Me.txtKajiSyohiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKajiSyohiC.Size = New System.Drawing.Size(160, 21)
        Me.txtKajiSyohiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKajiSyohiC.TabIndex = 6
        Me.txtKajiSyohiC.TabStop = False
        Me.txtKajiSyohiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKajiSyohiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKajiSyohiC.Value = Nothing
        '
        'txtKajiSyohiA
        '
        Me.txtKajiSyohiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKajiSyohiA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKajiSyohiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKajiSyohiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKajiSyohiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKajiSyohiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKajiSyohiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKajiSyohiA.Location = New System.Drawing.Point(219, 45)
        Me.txtKajiSyohiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKajiSyohiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKajiSyohiA.Name = "txtKajiSyohiA"
        Me.txtKajiSyohiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKajiSyohiA.Size = New System.Drawing.Size(160, 21)
        Me.txtKajiSyohiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKajiSyohiA.TabIndex = 4
        Me.txtKajiSyohiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKajiSyohiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKajiSyohiA.Value = Nothing
        '
        'txtHanbaiKingakuC
        '
        Me.txtHanbaiKingakuC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHanbaiKingakuC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHanbaiKingakuC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHanbaiKingakuC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHanbaiKingakuC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHanbaiKingakuC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKingakuC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHanbaiKingakuC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHanbaiKingakuC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHanbaiKingakuC.Location = New System.Drawing.Point(545, 21)
        Me.txtHanbaiKingakuC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHanbaiKingakuC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHanbaiKingakuC.Name = "txtHanbaiKingakuC"
        Me.txtHanbaiKingakuC.ReadOnly = True
        Me.txtHanbaiKingakuC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHanbaiKingakuC.Size = New System.Drawing.Size(160, 21)
        Me.txtHanbaiKingakuC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKingakuC.TabIndex = 3
        Me.txtHanbaiKingakuC.TabStop = False
        Me.txtHanbaiKingakuC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHanbaiKingakuC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHanbaiKingakuC.Value = Nothing
        '
        'txtHanbaiKingakuB
        '
        Me.txtHanbaiKingakuB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHanbaiKingakuB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHanbaiKingakuB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHanbaiKingakuB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKingakuB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHanbaiKingakuB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHanbaiKingakuB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHanbaiKingakuB.Location = New System.Drawing.Point(382, 21)
        Me.txtHanbaiKingakuB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHanbaiKingakuB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHanbaiKingakuB.Name = "txtHanbaiKingakuB"
        Me.txtHanbaiKingakuB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHanbaiKingakuB.Size = New System.Drawing.Size(160, 21)
        Me.txtHanbaiKingakuB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKingakuB.TabIndex = 2
        Me.txtHanbaiKingakuB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHanbaiKingakuB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHanbaiKingakuB.Value = Nothing
        '
        'txtHanbaiKingakuA
        '
        Me.txtHanbaiKingakuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHanbaiKingakuA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHanbaiKingakuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHanbaiKingakuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKingakuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHanbaiKingakuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHanbaiKingakuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHanbaiKingakuA.Location = New System.Drawing.Point(219, 21)
        Me.txtHanbaiKingakuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHanbaiKingakuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHanbaiKingakuA.Name = "txtHanbaiKingakuA"
        Me.txtHanbaiKingakuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.DoCalculation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHanbaiKingakuA.Size = New System.Drawing.Size(160, 21)
        Me.txtHanbaiKingakuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKingakuA.TabIndex = 1
        Me.txtHanbaiKingakuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHanbaiKingakuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHanbaiKingakuA.Value = Nothing
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine28.Location = New System.Drawing.Point(543, 211)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine28.TabIndex = 894
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine29.Location = New System.Drawing.Point(543, 187)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine29.TabIndex = 893
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine24.Location = New System.Drawing.Point(380, 211)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine24.TabIndex = 892
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine25.Location = New System.Drawing.Point(380, 187)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine25.TabIndex = 891
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine22.Location = New System.Drawing.Point(217, 211)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine22.TabIndex = 890
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine23.Location = New System.Drawing.Point(217, 187)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine23.TabIndex = 889
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(543, 163)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine20.TabIndex = 888
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(543, 139)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(165, 25)
        Me.JalnorexLine21.TabIndex = 887
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(380, 163)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine18.TabIndex = 886
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(380, 139)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine19.TabIndex = 885
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(217, 163)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine16.TabIndex = 884
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(217, 139)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine17.TabIndex = 883
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(543, 115)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine14.TabIndex = 882
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(543, 91)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine15.TabIndex = 881
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(380, 115)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine12.TabIndex = 880
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(380, 91)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine13.TabIndex = 879
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(217, 115)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine10.TabIndex = 878
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(217, 91)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine11.TabIndex = 877
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(543, 67)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine6.TabIndex = 876
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine7.Location = New System.Drawing.Point(543, 43)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(165, 25)
        Me.JalnorexLine7.TabIndex = 875
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine4.Location = New System.Drawing.Point(380, 67)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine4.TabIndex = 874
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine5.Location = New System.Drawing.Point(380, 43)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine5.TabIndex = 873
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(217, 67)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine3.TabIndex = 872
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(217, 43)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine1.TabIndex = 871
        Me.JalnorexLine1.TabStop = False
        '
        'lblEnC
        '
        Appearance53.BorderColor = System.Drawing.Color.Black
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Top"
        Me.lblEnC.Appearance = Appearance53
        Me.lblEnC.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnC.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnC.Location = New System.Drawing.Point(543, -1)
        Me.lblEnC.Name = "lblEnC"
        Me.lblEnC.Size = New System.Drawing.Size(165, 46)
        Me.lblEnC.TabIndex = 862
        Me.lblEnC.Text = "円"
        '
        'lblEnB
        '
        Appearance32.BorderColor = System.Drawing.Color.Black
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Top"
        Me.lblEnB.Appearance = Appearance32
        Me.lblEnB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnB.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnB.Location = New System.Drawing.Point(380, -1)
        Me.lblEnB.Name = "lblEnB"
        Me.lblEnB.Size = New System.Drawing.Size(164, 45)
        Me.lblEnB.TabIndex = 861
        Me.lblEnB.Text = "円"
        '
        'lblEnA
        '
        Appearance33.BorderColor = System.Drawing.Color.Black
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Top"
        Me.lblEnA.Appearance = Appearance33
        Me.lblEnA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnA.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnA.Location = New System.Drawing.Point(217, -1)
        Me.lblEnA.Name = "lblEnA"
        Me.lblEnA.Size = New System.Drawing.Size(164, 45)
        Me.lblEnA.TabIndex = 860
        Me.lblEnA.Text = "円"
    End Sub

End Class
