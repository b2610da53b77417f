Partial Public Class frmShzKazeiTorihikiN
	Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtSyozairyohiC
        '
        Me.txtSyozairyohiC.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtSyozairyohiC, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSyozairyohiC.TabIndex = 51
        Me.txtSyozairyohiC.TabStop = False
        CType(Me.txtSyozairyohiC, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtSyozairyohiC, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtSyozairyohiC, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine82.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(543, 405)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine82.TabIndex = 1061
        Me.JalnorexLine82.TabStop = False
        '
        'txtSyozairyohiA
        '
        Me.txtSyozairyohiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSyozairyohiA, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtSyozairyohiA, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtSyozairyohiA, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSyozairyohiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyozairyohiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyozairyohiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyozairyohiA.Location = New System.Drawing.Point(219, 407)
        Me.txtSyozairyohiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSyozairyohiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSyozairyohiA.Name = "txtSyozairyohiA"
        Me.txtSyozairyohiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSyozairyohiA.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtSyozairyohiA, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSyozairyohiA.TabIndex = 49
        CType(Me.txtSyozairyohiA, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtSyozairyohiA, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtSyozairyohiA, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(217, 405)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine83.TabIndex = 1059
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Shadow
        Me.JalnorexLine76.Location = New System.Drawing.Point(381, 382)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine76.TabIndex = 1058
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine77.Location = New System.Drawing.Point(380, 381)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine77.TabIndex = 1057
        Me.JalnorexLine77.TabStop = False
        '
        'txtNoyakuEiseihiC
        '
        Me.txtNoyakuEiseihiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNoyakuEiseihiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoyakuEiseihiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoyakuEiseihiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNoyakuEiseihiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNoyakuEiseihiC.Location = New System.Drawing.Point(545, 383)
        Me.txtNoyakuEiseihiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNoyakuEiseihiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNoyakuEiseihiC.Name = "txtNoyakuEiseihiC"
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtNoyakuEiseihiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNoyakuEiseihiC.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoyakuEiseihiC.TabIndex = 48
        Me.txtNoyakuEiseihiC.TabStop = False
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtNoyakuEiseihiC, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine78.Location = New System.Drawing.Point(543, 381)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine78.TabIndex = 1055
        Me.JalnorexLine78.TabStop = False
        '
        'txtNoyakuEiseihiA
        '
        Me.txtNoyakuEiseihiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNoyakuEiseihiA, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtNoyakuEiseihiA, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtNoyakuEiseihiA, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoyakuEiseihiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoyakuEiseihiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNoyakuEiseihiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNoyakuEiseihiA.Location = New System.Drawing.Point(219, 383)
        Me.txtNoyakuEiseihiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNoyakuEiseihiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNoyakuEiseihiA.Name = "txtNoyakuEiseihiA"
        Me.txtNoyakuEiseihiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNoyakuEiseihiA.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtNoyakuEiseihiA, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoyakuEiseihiA.TabIndex = 46
        CType(Me.txtNoyakuEiseihiA, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtNoyakuEiseihiA, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtNoyakuEiseihiA, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(217, 381)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine79.TabIndex = 1053
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Shadow
        Me.JalnorexLine74.Location = New System.Drawing.Point(382, 358)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(161, 23)
        Me.JalnorexLine74.TabIndex = 1052
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine75.Location = New System.Drawing.Point(380, 357)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine75.TabIndex = 1051
        Me.JalnorexLine75.TabStop = False
        '
        'txtNoguhiC
        '
        Me.txtNoguhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNoguhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoguhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoguhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNoguhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNoguhiC.Location = New System.Drawing.Point(545, 359)
        Me.txtNoguhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNoguhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNoguhiC.Name = "txtNoguhiC"
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtNoguhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNoguhiC.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoguhiC.TabIndex = 45
        Me.txtNoguhiC.TabStop = False
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtNoguhiC, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine73.Location = New System.Drawing.Point(543, 357)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine73.TabIndex = 1049
        Me.JalnorexLine73.TabStop = False
        '
        'txtNoguhiA
        '
        Me.txtNoguhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNoguhiA, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtNoguhiA, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtNoguhiA, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoguhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoguhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNoguhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNoguhiA.Location = New System.Drawing.Point(219, 359)
        Me.txtNoguhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNoguhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNoguhiA.Name = "txtNoguhiA"
        Me.txtNoguhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNoguhiA.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtNoguhiA, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoguhiA.TabIndex = 43
        CType(Me.txtNoguhiA, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtNoguhiA, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtNoguhiA, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine72.Location = New System.Drawing.Point(217, 357)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine72.TabIndex = 1047
        Me.JalnorexLine72.TabStop = False
        '
        'txtSiryohiC
        '
        Me.txtSiryohiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSiryohiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSiryohiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSiryohiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiryohiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiryohiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSiryohiC.Location = New System.Drawing.Point(545, 335)
        Me.txtSiryohiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSiryohiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSiryohiC.Name = "txtSiryohiC"
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtSiryohiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSiryohiC.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSiryohiC.TabIndex = 42
        Me.txtSiryohiC.TabStop = False
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtSiryohiC, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine69.Location = New System.Drawing.Point(543, 333)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine69.TabIndex = 1045
        Me.JalnorexLine69.TabStop = False
        '
        'txtSiryohiB
        '
        Me.txtSiryohiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSiryohiB, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtSiryohiB, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtSiryohiB, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSiryohiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiryohiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiryohiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSiryohiB.Location = New System.Drawing.Point(382, 335)
        Me.txtSiryohiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSiryohiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSiryohiB.Name = "txtSiryohiB"
        Me.txtSiryohiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSiryohiB.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtSiryohiB, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSiryohiB.TabIndex = 41
        CType(Me.txtSiryohiB, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtSiryohiB, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtSiryohiB, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine70.Location = New System.Drawing.Point(380, 333)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine70.TabIndex = 1043
        Me.JalnorexLine70.TabStop = False
        '
        'txtSiryohiA
        '
        Me.txtSiryohiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSiryohiA, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtSiryohiA, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtSiryohiA, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSiryohiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiryohiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiryohiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSiryohiA.Location = New System.Drawing.Point(219, 335)
        Me.txtSiryohiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSiryohiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSiryohiA.Name = "txtSiryohiA"
        Me.txtSiryohiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSiryohiA.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtSiryohiA, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSiryohiA.TabIndex = 40
        CType(Me.txtSiryohiA, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtSiryohiA, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtSiryohiA, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine71.Location = New System.Drawing.Point(217, 333)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine71.TabIndex = 1041
        Me.JalnorexLine71.TabStop = False
        '
        'txtHiryohiC
        '
        Me.txtHiryohiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHiryohiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHiryohiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHiryohiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHiryohiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHiryohiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHiryohiC.Location = New System.Drawing.Point(545, 311)
        Me.txtHiryohiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHiryohiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHiryohiC.Name = "txtHiryohiC"
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtHiryohiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHiryohiC.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHiryohiC.TabIndex = 39
        Me.txtHiryohiC.TabStop = False
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtHiryohiC, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine66.Location = New System.Drawing.Point(543, 309)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine66.TabIndex = 1039
        Me.JalnorexLine66.TabStop = False
        '
        'txtHiryohiB
        '
        Me.txtHiryohiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtHiryohiB, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtHiryohiB, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtHiryohiB, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHiryohiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHiryohiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHiryohiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHiryohiB.Location = New System.Drawing.Point(382, 311)
        Me.txtHiryohiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHiryohiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHiryohiB.Name = "txtHiryohiB"
        Me.txtHiryohiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHiryohiB.Size = New System.Drawing.Size(160, 21)
        CType(Me.txtHiryohiB, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHiryohiB.TabIndex = 38
        CType(Me.txtHiryohiB, GrapeCity.Win.Input.EditBase).TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        CType(Me.txtHiryohiB, GrapeCity.Win.Input.EditBase).TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        CType(Me.txtHiryohiB, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(380, 309)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine67.TabIndex = 1037
        Me.JalnorexLine67.TabStop = False
        '
        'txtHiryohiA
        '
        Me.txtHiryohiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtHiryohiA, GrapeCity.Win.Input.Number).ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        CType(Me.txtHiryohiA, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtHiryohiA, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHiryohiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHiryohiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHiryohiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHiryohiA.Location = New System.Drawing.Point(219, 311)
        Me.txtHiryohiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHiryohiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHiryohiA.Name = "txtHiryohiA"
        Me.txtHiryohiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHiryohiA.Size = New System.Drawing.Size(160, 21)
    End Sub

End Class
