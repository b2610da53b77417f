Option Explicit On

Partial Public Class frmShzKazeiTorihikiJ
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '''<summary>部品 5 を初期化します。</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtZappiA
        '
        Me.txtZappiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZappiA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtZappiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtZappiA.Size = New System.Drawing.Size(160, 21)
        Me.txtZappiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZappiA.TabIndex = 56
        Me.txtZappiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtZappiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZappiA.Value = Nothing
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine129.Location = New System.Drawing.Point(217, 733)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine129.TabIndex = 1149
        Me.JalnorexLine129.TabStop = False
        '
        'txtKamoku5C
        '
        Me.txtKamoku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku5C.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku5C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku5C.Location = New System.Drawing.Point(545, 687)
        Me.txtKamoku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku5C.Name = "txtKamoku5C"
        Me.txtKamoku5C.ReadOnly = True
        Me.txtKamoku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku5C.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku5C.TabIndex = 1148
        Me.txtKamoku5C.TabStop = False
        Me.txtKamoku5C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku5C.Value = Nothing
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine130.Location = New System.Drawing.Point(543, 685)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine130.TabIndex = 1147
        Me.JalnorexLine130.TabStop = False
        '
        'txtKamoku5B
        '
        Me.txtKamoku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku5B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku5B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku5B.Location = New System.Drawing.Point(382, 687)
        Me.txtKamoku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku5B.Name = "txtKamoku5B"
        Me.txtKamoku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku5B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku5B.TabIndex = 52
        Me.txtKamoku5B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku5B.Value = Nothing
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine131.Location = New System.Drawing.Point(380, 685)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine131.TabIndex = 1145
        Me.JalnorexLine131.TabStop = False
        '
        'txtKamoku5A
        '
        Me.txtKamoku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku5A.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku5A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku5A.Location = New System.Drawing.Point(219, 687)
        Me.txtKamoku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku5A.Name = "txtKamoku5A"
        Me.txtKamoku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku5A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku5A.TabIndex = 51
        Me.txtKamoku5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku5A.Value = Nothing
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine132.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine132.Location = New System.Drawing.Point(217, 685)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine132.TabIndex = 1143
        Me.JalnorexLine132.TabStop = False
        '
        'txtKamoku4C
        '
        Me.txtKamoku4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku4C.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku4C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku4C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku4C.Location = New System.Drawing.Point(545, 663)
        Me.txtKamoku4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku4C.Name = "txtKamoku4C"
        Me.txtKamoku4C.ReadOnly = True
        Me.txtKamoku4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku4C.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku4C.TabIndex = 1142
        Me.txtKamoku4C.TabStop = False
        Me.txtKamoku4C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku4C.Value = Nothing
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine121.Location = New System.Drawing.Point(543, 661)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine121.TabIndex = 1141
        Me.JalnorexLine121.TabStop = False
        '
        'txtKamoku4B
        '
        Me.txtKamoku4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku4B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku4B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku4B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku4B.Location = New System.Drawing.Point(382, 663)
        Me.txtKamoku4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku4B.Name = "txtKamoku4B"
        Me.txtKamoku4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku4B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku4B.TabIndex = 49
        Me.txtKamoku4B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku4B.Value = Nothing
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine122.Location = New System.Drawing.Point(380, 661)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine122.TabIndex = 1139
        Me.JalnorexLine122.TabStop = False
        '
        'txtKamoku4A
        '
        Me.txtKamoku4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku4A.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku4A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku4A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku4A.Location = New System.Drawing.Point(219, 663)
        Me.txtKamoku4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku4A.Name = "txtKamoku4A"
        Me.txtKamoku4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku4A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku4A.TabIndex = 48
        Me.txtKamoku4A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku4A.Value = Nothing
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine123.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine123.Location = New System.Drawing.Point(217, 661)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine123.TabIndex = 1137
        Me.JalnorexLine123.TabStop = False
        '
        'txtKamoku3C
        '
        Me.txtKamoku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku3C.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku3C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku3C.Location = New System.Drawing.Point(545, 639)
        Me.txtKamoku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku3C.Name = "txtKamoku3C"
        Me.txtKamoku3C.ReadOnly = True
        Me.txtKamoku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku3C.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku3C.TabIndex = 1136
        Me.txtKamoku3C.TabStop = False
        Me.txtKamoku3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku3C.Value = Nothing
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine124.Location = New System.Drawing.Point(543, 637)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine124.TabIndex = 1135
        Me.JalnorexLine124.TabStop = False
        '
        'txtKamoku3B
        '
        Me.txtKamoku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku3B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku3B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku3B.Location = New System.Drawing.Point(382, 639)
        Me.txtKamoku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku3B.Name = "txtKamoku3B"
        Me.txtKamoku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku3B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku3B.TabIndex = 46
        Me.txtKamoku3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku3B.Value = Nothing
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine125.Location = New System.Drawing.Point(380, 637)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine125.TabIndex = 1133
        Me.JalnorexLine125.TabStop = False
        '
        'txtKamoku3A
        '
        Me.txtKamoku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku3A.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku3A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku3A.Location = New System.Drawing.Point(219, 639)
        Me.txtKamoku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku3A.Name = "txtKamoku3A"
        Me.txtKamoku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku3A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku3A.TabIndex = 45
        Me.txtKamoku3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku3A.Value = Nothing
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine126.Location = New System.Drawing.Point(217, 637)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine126.TabIndex = 1131
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine117.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine117.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine117.Location = New System.Drawing.Point(544, 568)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine117.TabIndex = 1130
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine118.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine118.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine118.Location = New System.Drawing.Point(543, 565)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine118.TabIndex = 1129
        Me.JalnorexLine118.TabStop = False
        '
        'txtKamoku2B
        '
        Me.txtKamoku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku2B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku2B.Location = New System.Drawing.Point(382, 615)
        Me.txtKamoku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku2B.Name = "txtKamoku2B"
        Me.txtKamoku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2B.TabIndex = 43
        Me.txtKamoku2B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku2B.Value = Nothing
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine119.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine119.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine119.Location = New System.Drawing.Point(380, 613)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine119.TabIndex = 1127
        Me.JalnorexLine119.TabStop = False
        '
        'txtKamoku2A
        '
        Me.txtKamoku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku2A.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKamoku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku2A.Location = New System.Drawing.Point(219, 615)
        Me.txtKamoku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku2A.Name = "txtKamoku2A"
        Me.txtKamoku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2A.TabIndex = 42
        Me.txtKamoku2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Default]
        Me.txtKamoku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku2A.Value = Nothing
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine120.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine120.Location = New System.Drawing.Point(217, 613)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine120.TabIndex = 1125
        Me.JalnorexLine120.TabStop = False
    End Sub

End Class
