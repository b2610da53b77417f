Partial Class frmShzKazeiTorihikiN
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtHiryohiA
        '
        Me.txtHiryohiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHiryohiA.TabIndex = 37
        Me.txtHiryohiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHiryohiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtHiryohiA.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine68.Location = New System.Drawing.Point(217, 309)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine68.TabIndex = 1035
        Me.JalnorexLine68.TabStop = False
        '
        'txtMototikuhiC
        '
        Me.txtMototikuhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMototikuhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMototikuhiC.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtMototikuhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMototikuhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMototikuhiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtMototikuhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMototikuhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMototikuhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMototikuhiC.Location = New System.Drawing.Point(545, 287)
        Me.txtMototikuhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtMototikuhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtMototikuhiC.Name = "txtMototikuhiC"
        Me.txtMototikuhiC.ReadOnly = True
        Me.txtMototikuhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMototikuhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtMototikuhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtMototikuhiC.TabIndex = 36
        Me.txtMototikuhiC.TabStop = False
        Me.txtMototikuhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtMototikuhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtMototikuhiC.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine65.Location = New System.Drawing.Point(543, 285)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine65.TabIndex = 1033
        Me.JalnorexLine65.TabStop = False
        '
        'txtMototikuhiB
        '
        Me.txtMototikuhiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMototikuhiB.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtMototikuhiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMototikuhiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtMototikuhiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMototikuhiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMototikuhiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMototikuhiB.Location = New System.Drawing.Point(382, 287)
        Me.txtMototikuhiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtMototikuhiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtMototikuhiB.Name = "txtMototikuhiB"
        Me.txtMototikuhiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMototikuhiB.Size = New System.Drawing.Size(160, 21)
        Me.txtMototikuhiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtMototikuhiB.TabIndex = 35
        Me.txtMototikuhiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtMototikuhiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtMototikuhiB.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine64.Location = New System.Drawing.Point(380, 285)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine64.TabIndex = 1031
        Me.JalnorexLine64.TabStop = False
        '
        'txtMototikuhiA
        '
        Me.txtMototikuhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMototikuhiA.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtMototikuhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMototikuhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtMototikuhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMototikuhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtMototikuhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMototikuhiA.Location = New System.Drawing.Point(219, 287)
        Me.txtMototikuhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtMototikuhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtMototikuhiA.Name = "txtMototikuhiA"
        Me.txtMototikuhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMototikuhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtMototikuhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtMototikuhiA.TabIndex = 34
        Me.txtMototikuhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtMototikuhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtMototikuhiA.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine63.Location = New System.Drawing.Point(217, 285)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine63.TabIndex = 1029
        Me.JalnorexLine63.TabStop = False
        '
        'txtShubyohiC
        '
        Me.txtShubyohiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShubyohiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShubyohiC.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtShubyohiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShubyohiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShubyohiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShubyohiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShubyohiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShubyohiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShubyohiC.Location = New System.Drawing.Point(545, 263)
        Me.txtShubyohiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShubyohiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShubyohiC.Name = "txtShubyohiC"
        Me.txtShubyohiC.ReadOnly = True
        Me.txtShubyohiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShubyohiC.Size = New System.Drawing.Size(160, 21)
        Me.txtShubyohiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShubyohiC.TabIndex = 33
        Me.txtShubyohiC.TabStop = False
        Me.txtShubyohiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShubyohiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShubyohiC.Value = Nothing
        '
        'txtShubyohiB
        '
        Me.txtShubyohiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShubyohiB.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtShubyohiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShubyohiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShubyohiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShubyohiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShubyohiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShubyohiB.Location = New System.Drawing.Point(382, 263)
        Me.txtShubyohiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShubyohiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShubyohiB.Name = "txtShubyohiB"
        Me.txtShubyohiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShubyohiB.Size = New System.Drawing.Size(160, 21)
        Me.txtShubyohiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShubyohiB.TabIndex = 32
        Me.txtShubyohiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShubyohiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShubyohiB.Value = Nothing
        '
        'txtShubyohiA
        '
        Me.txtShubyohiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShubyohiA.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtShubyohiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShubyohiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShubyohiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShubyohiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShubyohiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShubyohiA.Location = New System.Drawing.Point(219, 263)
        Me.txtShubyohiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShubyohiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShubyohiA.Name = "txtShubyohiA"
        Me.txtShubyohiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShubyohiA.Size = New System.Drawing.Size(160, 21)
        Me.txtShubyohiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShubyohiA.TabIndex = 31
        Me.txtShubyohiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShubyohiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShubyohiA.Value = Nothing
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine60.Location = New System.Drawing.Point(543, 261)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine60.TabIndex = 1025
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine61.Location = New System.Drawing.Point(380, 261)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine61.TabIndex = 1024
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine62.Location = New System.Drawing.Point(217, 261)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine62.TabIndex = 1023
        Me.JalnorexLine62.TabStop = False
        '
        'txtSozeikokaC
        '
        Me.txtSozeikokaC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSozeikokaC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaC.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSozeikokaC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSozeikokaC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaC.Location = New System.Drawing.Point(545, 239)
        Me.txtSozeikokaC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaC.Name = "txtSozeikokaC"
        Me.txtSozeikokaC.ReadOnly = True
        Me.txtSozeikokaC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSozeikokaC.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaC.TabIndex = 30
        Me.txtSozeikokaC.TabStop = False
        Me.txtSozeikokaC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSozeikokaC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSozeikokaC.Value = Nothing
        '
        'txtSozeikokaB
        '
        Me.txtSozeikokaB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaB.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSozeikokaB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaB.Location = New System.Drawing.Point(382, 239)
        Me.txtSozeikokaB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaB.Name = "txtSozeikokaB"
        Me.txtSozeikokaB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSozeikokaB.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaB.TabIndex = 29
        Me.txtSozeikokaB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSozeikokaB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSozeikokaB.Value = Nothing
        '
        'txtSozeikokaA
        '
        Me.txtSozeikokaA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaA.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSozeikokaA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaA.Location = New System.Drawing.Point(219, 239)
        Me.txtSozeikokaA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaA.Name = "txtSozeikokaA"
        Me.txtSozeikokaA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.AllCalculations, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSozeikokaA.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaA.TabIndex = 28
        Me.txtSozeikokaA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSozeikokaA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSozeikokaA.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine59.Location = New System.Drawing.Point(543, 235)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(164, 27)
        Me.JalnorexLine59.TabIndex = 1019
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine58.Location = New System.Drawing.Point(380, 236)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(164, 27)
        Me.JalnorexLine58.TabIndex = 1018
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine57.Location = New System.Drawing.Point(217, 236)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(164, 26)
        Me.JalnorexLine57.TabIndex = 1017
        Me.JalnorexLine57.TabStop = False
        '
        'TransparentLabel35
        '
        Me.TransparentLabel35.BackColor = System.Drawing.Color.LightGray
        Me.TransparentLabel35.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentLabel35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentLabel35.IsEllipse = True
        Me.TransparentLabel35.Location = New System.Drawing.Point(194, 906)
        Me.TransparentLabel35.Name = "lblNo35"
        Me.TransparentLabel35.Size = New System.Drawing.Size(14, 14)
        Me.TransparentLabel35.TabIndex = 1011
        Me.TransparentLabel35.TabStop = False
        Me.TransparentLabel35.Text = "35"
        Me.TransparentLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransparentLabel34
        '
        Me.TransparentLabel34.BackColor = System.Drawing.SystemColors.Control
        Me.TransparentLabel34.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentLabel34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentLabel34.IsEllipse = True
        Me.TransparentLabel34.Location = New System.Drawing.Point(194, 874)
        Me.TransparentLabel34.Name = "lblNo34"
        Me.TransparentLabel34.Size = New System.Drawing.Size(14, 14)
        Me.TransparentLabel34.TabIndex = 1010
        Me.TransparentLabel34.TabStop = False
        Me.TransparentLabel34.Text = "34"
        Me.TransparentLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine55.Location = New System.Drawing.Point(184, 900)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(34, 26)
        Me.JalnorexLine55.TabIndex = 1012
        Me.JalnorexLine55.TabStop = False
        '
        'lblKeihiTotal
        '
        appearance128.BorderColor = System.Drawing.Color.Black
        appearance128.TextHAlignAsString = "Center"
        appearance128.TextVAlignAsString = "Middle"
        Me.lblKeihiTotal.Appearance = appearance128
        Me.lblKeihiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihiTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihiTotal.Location = New System.Drawing.Point(34, 900)
        Me.lblKeihiTotal.Name = "lblKeihiTotal"
        Me.lblKeihiTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeihiTotal.Size = New System.Drawing.Size(151, 26)
        Me.lblKeihiTotal.TabIndex = 1009
        Me.lblKeihiTotal.Text = "計"
        '
        'lblKajuGyumaIkuseihi
        '
        appearance129.BorderColor = System.Drawing.Color.Black
        appearance129.TextHAlignAsString = "Center"
        appearance129.TextVAlignAsString = "Middle"
        Me.lblKajuGyumaIkuseihi.Appearance = appearance129
        Me.lblKajuGyumaIkuseihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKajuGyumaIkuseihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKajuGyumaIkuseihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKajuGyumaIkuseihi.Location = New System.Drawing.Point(34, 861)
        Me.lblKajuGyumaIkuseihi.Name = "lblKajuGyumaIkuseihi"
        Me.lblKajuGyumaIkuseihi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKajuGyumaIkuseihi.Size = New System.Drawing.Size(151, 40)
        Me.lblKajuGyumaIkuseihi.TabIndex = 1008
        Me.lblKajuGyumaIkuseihi.Text = "経費から差し引く果樹牛馬 等 の 育成 費用"
        '
        'TransparentLabel33
        '
        Me.TransparentLabel33.BackColor = System.Drawing.SystemColors.Control
        Me.TransparentLabel33.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentLabel33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentLabel33.IsEllipse = True
        Me.TransparentLabel33.Location = New System.Drawing.Point(194, 842)
        Me.TransparentLabel33.Name = "lblNo33"
        Me.TransparentLabel33.Size = New System.Drawing.Size(14, 14)
        Me.TransparentLabel33.TabIndex = 1004
        Me.TransparentLabel33.TabStop = False
        Me.TransparentLabel33.Text = "33"
        Me.TransparentLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransparentLabel32
        '
        Me.TransparentLabel32.BackColor = System.Drawing.SystemColors.Control
        Me.TransparentLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentLabel32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentLabel32.IsEllipse = True
        Me.TransparentLabel32.Location = New System.Drawing.Point(194, 818)
        Me.TransparentLabel32.Name = "lblNo32"
        Me.TransparentLabel32.Size = New System.Drawing.Size(14, 14)
        Me.TransparentLabel32.TabIndex = 1003
        Me.TransparentLabel32.TabStop = False
        Me.TransparentLabel32.Text = "32"
        Me.TransparentLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransparentLabel31
        '
        Me.TransparentLabel31.BackColor = System.Drawing.SystemColors.Control
        Me.TransparentLabel31.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentLabel31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentLabel31.IsEllipse = True
        Me.TransparentLabel31.Location = New System.Drawing.Point(194, 794)
        Me.TransparentLabel31.Name = "lblNo31"
        Me.TransparentLabel31.Size = New System.Drawing.Size(14, 14)
        Me.TransparentLabel31.TabIndex = 1002
        Me.TransparentLabel31.TabStop = False
        Me.TransparentLabel31.Text = "31"
        Me.TransparentLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine51.Location = New System.Drawing.Point(184, 789)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine51.TabIndex = 1007
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine52.Location = New System.Drawing.Point(184, 813)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine52.TabIndex = 1006
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
    End Sub

End Class
