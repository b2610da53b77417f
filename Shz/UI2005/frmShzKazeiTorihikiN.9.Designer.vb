Partial Public Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.Location = New System.Drawing.Point(543, 621)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine111.TabIndex = 1117
        Me.JalnorexLine111.TabStop = False
        '
        'txtTidaiTinsyakuryoB
        '
        Me.txtTidaiTinsyakuryoB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiTinsyakuryoB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTidaiTinsyakuryoB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiTinsyakuryoB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiTinsyakuryoB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiTinsyakuryoB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiTinsyakuryoB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiTinsyakuryoB.Location = New System.Drawing.Point(382, 623)
        Me.txtTidaiTinsyakuryoB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiTinsyakuryoB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiTinsyakuryoB.Name = "txtTidaiTinsyakuryoB"
        Me.txtTidaiTinsyakuryoB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTidaiTinsyakuryoB.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiTinsyakuryoB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiTinsyakuryoB.TabIndex = 77
        Me.txtTidaiTinsyakuryoB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTidaiTinsyakuryoB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiTinsyakuryoB.Value = Nothing
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine112.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine112.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine112.Location = New System.Drawing.Point(380, 621)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine112.TabIndex = 1115
        Me.JalnorexLine112.TabStop = False
        '
        'txtTidaiTinsyakuryoA
        '
        Me.txtTidaiTinsyakuryoA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiTinsyakuryoA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTidaiTinsyakuryoA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiTinsyakuryoA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiTinsyakuryoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiTinsyakuryoA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiTinsyakuryoA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiTinsyakuryoA.Location = New System.Drawing.Point(219, 623)
        Me.txtTidaiTinsyakuryoA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiTinsyakuryoA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiTinsyakuryoA.Name = "txtTidaiTinsyakuryoA"
        Me.txtTidaiTinsyakuryoA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTidaiTinsyakuryoA.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiTinsyakuryoA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiTinsyakuryoA.TabIndex = 76
        Me.txtTidaiTinsyakuryoA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTidaiTinsyakuryoA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiTinsyakuryoA.Value = Nothing
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine113.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine113.Location = New System.Drawing.Point(217, 621)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine113.TabIndex = 1113
        Me.JalnorexLine113.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine107.LineType = Framework.UI.JalnorexLine.LineTypes.FilledRectangle
        Me.JalnorexLine107.Location = New System.Drawing.Point(545, 598)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(161, 23)
        Me.JalnorexLine107.TabIndex = 1112
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine108.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine108.Location = New System.Drawing.Point(543, 597)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine108.TabIndex = 1111
        Me.JalnorexLine108.TabStop = False
        '
        'txtRisiWaribikiryoB
        '
        Me.txtRisiWaribikiryoB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRisiWaribikiryoB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRisiWaribikiryoB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRisiWaribikiryoB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRisiWaribikiryoB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRisiWaribikiryoB.Location = New System.Drawing.Point(382, 599)
        Me.txtRisiWaribikiryoB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtRisiWaribikiryoB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtRisiWaribikiryoB.Name = "txtRisiWaribikiryoB"
        Me.txtRisiWaribikiryoB.ReadOnly = True
        Me.txtRisiWaribikiryoB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRisiWaribikiryoB.Size = New System.Drawing.Size(160, 21)
        Me.txtRisiWaribikiryoB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoB.TabIndex = 74
        Me.txtRisiWaribikiryoB.TabStop = False
        Me.txtRisiWaribikiryoB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRisiWaribikiryoB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRisiWaribikiryoB.Value = Nothing
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine109.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine109.Location = New System.Drawing.Point(380, 597)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine109.TabIndex = 1109
        Me.JalnorexLine109.TabStop = False
        '
        'txtRisiWaribikiryoA
        '
        Me.txtRisiWaribikiryoA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRisiWaribikiryoA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRisiWaribikiryoA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRisiWaribikiryoA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRisiWaribikiryoA.Location = New System.Drawing.Point(219, 599)
        Me.txtRisiWaribikiryoA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtRisiWaribikiryoA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtRisiWaribikiryoA.Name = "txtRisiWaribikiryoA"
        Me.txtRisiWaribikiryoA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRisiWaribikiryoA.Size = New System.Drawing.Size(160, 21)
        Me.txtRisiWaribikiryoA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoA.TabIndex = 73
        Me.txtRisiWaribikiryoA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtRisiWaribikiryoA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRisiWaribikiryoA.Value = Nothing
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine110.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine110.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine110.Location = New System.Drawing.Point(217, 597)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine110.TabIndex = 1107
        Me.JalnorexLine110.TabStop = False
        '
        'txtKojinhiC
        '
        Me.txtKojinhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojinhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojinhiC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKojinhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojinhiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojinhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojinhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojinhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKojinhiC.Location = New System.Drawing.Point(545, 575)
        Me.txtKojinhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojinhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKojinhiC.Name = "txtKojinhiC"
        Me.txtKojinhiC.ReadOnly = True
        Me.txtKojinhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojinhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtKojinhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojinhiC.TabIndex = 72
        Me.txtKojinhiC.TabStop = False
        Me.txtKojinhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKojinhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojinhiC.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine8.Location = New System.Drawing.Point(543, 573)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine8.TabIndex = 1105
        Me.JalnorexLine8.TabStop = False
        '
        'txtKojinhiB
        '
        Me.txtKojinhiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojinhiB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKojinhiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojinhiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojinhiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojinhiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojinhiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKojinhiB.Location = New System.Drawing.Point(382, 575)
        Me.txtKojinhiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojinhiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKojinhiB.Name = "txtKojinhiB"
        Me.txtKojinhiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojinhiB.Size = New System.Drawing.Size(160, 21)
        Me.txtKojinhiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojinhiB.TabIndex = 71
        Me.txtKojinhiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKojinhiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojinhiB.Value = Nothing
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine9.Location = New System.Drawing.Point(380, 573)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine9.TabIndex = 1103
        Me.JalnorexLine9.TabStop = False
        '
        'txtKojinhiA
        '
        Me.txtKojinhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojinhiA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKojinhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojinhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojinhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojinhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojinhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKojinhiA.Location = New System.Drawing.Point(219, 575)
        Me.txtKojinhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojinhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKojinhiA.Name = "txtKojinhiA"
        Me.txtKojinhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojinhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtKojinhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojinhiA.TabIndex = 70
        Me.txtKojinhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKojinhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojinhiA.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine26.Location = New System.Drawing.Point(217, 573)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine26.TabIndex = 1101
        Me.JalnorexLine26.TabStop = False
        '
        'txtNidukuriuntinTesuryoC
        '
        Me.txtNidukuriuntinTesuryoC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNidukuriuntinTesuryoC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNidukuriuntinTesuryoC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNidukuriuntinTesuryoC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriuntinTesuryoC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriuntinTesuryoC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNidukuriuntinTesuryoC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriuntinTesuryoC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNidukuriuntinTesuryoC.Location = New System.Drawing.Point(545, 551)
        Me.txtNidukuriuntinTesuryoC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNidukuriuntinTesuryoC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNidukuriuntinTesuryoC.Name = "txtNidukuriuntinTesuryoC"
        Me.txtNidukuriuntinTesuryoC.ReadOnly = True
        Me.txtNidukuriuntinTesuryoC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNidukuriuntinTesuryoC.Size = New System.Drawing.Size(160, 21)
        Me.txtNidukuriuntinTesuryoC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriuntinTesuryoC.TabIndex = 69
        Me.txtNidukuriuntinTesuryoC.TabStop = False
        Me.txtNidukuriuntinTesuryoC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNidukuriuntinTesuryoC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNidukuriuntinTesuryoC.Value = Nothing
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine104.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine104.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine104.Location = New System.Drawing.Point(543, 549)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine104.TabIndex = 1099
        Me.JalnorexLine104.TabStop = False
        '
        'txtNidukuriuntinTesuryoB
        '
        Me.txtNidukuriuntinTesuryoB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNidukuriuntinTesuryoB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNidukuriuntinTesuryoB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriuntinTesuryoB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriuntinTesuryoB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNidukuriuntinTesuryoB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriuntinTesuryoB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNidukuriuntinTesuryoB.Location = New System.Drawing.Point(382, 551)
        Me.txtNidukuriuntinTesuryoB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNidukuriuntinTesuryoB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNidukuriuntinTesuryoB.Name = "txtNidukuriuntinTesuryoB"
        Me.txtNidukuriuntinTesuryoB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNidukuriuntinTesuryoB.Size = New System.Drawing.Size(160, 21)
        Me.txtNidukuriuntinTesuryoB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriuntinTesuryoB.TabIndex = 68
        Me.txtNidukuriuntinTesuryoB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNidukuriuntinTesuryoB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNidukuriuntinTesuryoB.Value = Nothing
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine105.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine105.Location = New System.Drawing.Point(380, 549)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine105.TabIndex = 1097
        Me.JalnorexLine105.TabStop = False
        '
        'txtNidukuriuntinTesuryoA
        '
        Me.txtNidukuriuntinTesuryoA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNidukuriuntinTesuryoA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNidukuriuntinTesuryoA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriuntinTesuryoA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriuntinTesuryoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNidukuriuntinTesuryoA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriuntinTesuryoA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNidukuriuntinTesuryoA.Location = New System.Drawing.Point(219, 551)
        Me.txtNidukuriuntinTesuryoA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNidukuriuntinTesuryoA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNidukuriuntinTesuryoA.Name = "txtNidukuriuntinTesuryoA"
        Me.txtNidukuriuntinTesuryoA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNidukuriuntinTesuryoA.Size = New System.Drawing.Size(160, 21)
        Me.txtNidukuriuntinTesuryoA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriuntinTesuryoA.TabIndex = 67
        Me.txtNidukuriuntinTesuryoA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNidukuriuntinTesuryoA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNidukuriuntinTesuryoA.Value = Nothing
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine106.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine106.Location = New System.Drawing.Point(217, 549)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine106.TabIndex = 1095
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine100.LineType = Framework.UI.JalnorexLine.LineTypes.FilledRectangle
        Me.JalnorexLine100.Location = New System.Drawing.Point(544, 526)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine100.TabIndex = 1094
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine101.Location = New System.Drawing.Point(543, 525)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine101.TabIndex = 1093
        Me.JalnorexLine101.TabStop = False
        '
        'txtGenkasyokyakuhiB
        '
        Me.txtGenkasyokyakuhiB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkasyokyakuhiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenkasyokyakuhiB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtGenkasyokyakuhiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkasyokyakuhiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenkasyokyakuhiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGenkasyokyakuhiB.Location = New System.Drawing.Point(382, 527)
        Me.txtGenkasyokyakuhiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGenkasyokyakuhiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGenkasyokyakuhiB.Name = "txtGenkasyokyakuhiB"
        Me.txtGenkasyokyakuhiB.ReadOnly = True
        Me.txtGenkasyokyakuhiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGenkasyokyakuhiB.Size = New System.Drawing.Size(160, 21)
        Me.txtGenkasyokyakuhiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkasyokyakuhiB.TabIndex = 65
        Me.txtGenkasyokyakuhiB.TabStop = False
        Me.txtGenkasyokyakuhiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
    End Sub

End Class
