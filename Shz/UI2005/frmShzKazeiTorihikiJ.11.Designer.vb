Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtKamoku2C
        '
        Me.txtKamoku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku2C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKamoku2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku2C.Location = New System.Drawing.Point(545, 615)
        Me.txtKamoku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku2C.Name = "txtKamoku2C"
        Me.txtKamoku2C.ReadOnly = True
        Me.txtKamoku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2C.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2C.TabIndex = 1124
        Me.txtKamoku2C.TabStop = False
        Me.txtKamoku2C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamoku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku2C.Value = Nothing
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine114.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine114.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine114.Location = New System.Drawing.Point(543, 613)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine114.TabIndex = 1123
        Me.JalnorexLine114.TabStop = False
        '
        'txtKamoku1B
        '
        Me.txtKamoku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku1B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKamoku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku1B.Location = New System.Drawing.Point(382, 591)
        Me.txtKamoku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku1B.Name = "txtKamoku1B"
        Me.txtKamoku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku1B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1B.TabIndex = 40
        Me.txtKamoku1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamoku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku1B.Value = Nothing
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine115.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine115.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine115.Location = New System.Drawing.Point(380, 589)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine115.TabIndex = 1121
        Me.JalnorexLine115.TabStop = False
        '
        'txtKamoku1A
        '
        Me.txtKamoku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku1A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKamoku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku1A.Location = New System.Drawing.Point(219, 591)
        Me.txtKamoku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku1A.Name = "txtKamoku1A"
        Me.txtKamoku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku1A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1A.TabIndex = 39
        Me.txtKamoku1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamoku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku1A.Value = Nothing
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine116.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine116.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine116.Location = New System.Drawing.Point(217, 589)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine116.TabIndex = 1119
        Me.JalnorexLine116.TabStop = False
        '
        'txtKamoku1C
        '
        Me.txtKamoku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku1C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKamoku1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku1C.Location = New System.Drawing.Point(545, 591)
        Me.txtKamoku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku1C.Name = "txtKamoku1C"
        Me.txtKamoku1C.ReadOnly = True
        Me.txtKamoku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku1C.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1C.TabIndex = 1118
        Me.txtKamoku1C.TabStop = False
        Me.txtKamoku1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamoku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKamoku1C.Value = Nothing
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine111.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine111.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine111.Location = New System.Drawing.Point(543, 589)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine111.TabIndex = 1117
        Me.JalnorexLine111.TabStop = False
        '
        'txtKasidaorekinB
        '
        Me.txtKasidaorekinB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasidaorekinB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasidaorekinB.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKasidaorekinB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasidaorekinB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasidaorekinB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKasidaorekinB.Location = New System.Drawing.Point(382, 567)
        Me.txtKasidaorekinB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKasidaorekinB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKasidaorekinB.Name = "txtKasidaorekinB"
        Me.txtKasidaorekinB.ReadOnly = True
        Me.txtKasidaorekinB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasidaorekinB.Size = New System.Drawing.Size(160, 21)
        Me.txtKasidaorekinB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinB.TabIndex = 37
        Me.txtKasidaorekinB.TabStop = False
        Me.txtKasidaorekinB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKasidaorekinB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKasidaorekinB.Value = Nothing
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine112.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine112.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine112.Location = New System.Drawing.Point(380, 565)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine112.TabIndex = 1115
        Me.JalnorexLine112.TabStop = False
        '
        'txtKasidaorekinA
        '
        Me.txtKasidaorekinA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasidaorekinA.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKasidaorekinA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasidaorekinA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKasidaorekinA.Location = New System.Drawing.Point(219, 567)
        Me.txtKasidaorekinA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKasidaorekinA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKasidaorekinA.Name = "txtKasidaorekinA"
        Me.txtKasidaorekinA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasidaorekinA.Size = New System.Drawing.Size(160, 21)
        Me.txtKasidaorekinA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinA.TabIndex = 36
        Me.txtKasidaorekinA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKasidaorekinA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKasidaorekinA.Value = Nothing
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine113.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine113.Location = New System.Drawing.Point(217, 565)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine113.TabIndex = 1113
        Me.JalnorexLine113.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine107.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom
        Me.JalnorexLine107.Location = New System.Drawing.Point(544, 520)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine107.TabIndex = 1112
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine108.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine108.Location = New System.Drawing.Point(543, 517)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine108.TabIndex = 1111
        Me.JalnorexLine108.TabStop = False
        '
        'txtRisiWaribikiryoB
        '
        Me.txtRisiWaribikiryoB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRisiWaribikiryoB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRisiWaribikiryoB.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtRisiWaribikiryoB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRisiWaribikiryoB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRisiWaribikiryoB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRisiWaribikiryoB.Location = New System.Drawing.Point(382, 519)
        Me.txtRisiWaribikiryoB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtRisiWaribikiryoB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtRisiWaribikiryoB.Name = "txtRisiWaribikiryoB"
        Me.txtRisiWaribikiryoB.ReadOnly = True
        Me.txtRisiWaribikiryoB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRisiWaribikiryoB.Size = New System.Drawing.Size(160, 21)
        Me.txtRisiWaribikiryoB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoB.TabIndex = 33
        Me.txtRisiWaribikiryoB.TabStop = False
        Me.txtRisiWaribikiryoB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRisiWaribikiryoB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRisiWaribikiryoB.Value = Nothing
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine109.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine109.Location = New System.Drawing.Point(380, 517)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine109.TabIndex = 1109
        Me.JalnorexLine109.TabStop = False
        '
        'txtRisiWaribikiryoA
        '
        Me.txtRisiWaribikiryoA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRisiWaribikiryoA.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtRisiWaribikiryoA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRisiWaribikiryoA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRisiWaribikiryoA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRisiWaribikiryoA.Location = New System.Drawing.Point(219, 519)
        Me.txtRisiWaribikiryoA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtRisiWaribikiryoA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtRisiWaribikiryoA.Name = "txtRisiWaribikiryoA"
        Me.txtRisiWaribikiryoA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRisiWaribikiryoA.Size = New System.Drawing.Size(160, 21)
        Me.txtRisiWaribikiryoA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRisiWaribikiryoA.TabIndex = 32
        Me.txtRisiWaribikiryoA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRisiWaribikiryoA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRisiWaribikiryoA.Value = Nothing
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine110.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine110.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine110.Location = New System.Drawing.Point(217, 517)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine110.TabIndex = 1107
        Me.JalnorexLine110.TabStop = False
        '
        'txtTidaiYatinC
        '
        Me.txtTidaiYatinC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTidaiYatinC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiYatinC.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTidaiYatinC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTidaiYatinC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiYatinC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiYatinC.Location = New System.Drawing.Point(545, 543)
        Me.txtTidaiYatinC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiYatinC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiYatinC.Name = "txtTidaiYatinC"
        Me.txtTidaiYatinC.ReadOnly = True
        Me.txtTidaiYatinC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTidaiYatinC.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiYatinC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinC.TabIndex = 1106
        Me.txtTidaiYatinC.TabStop = False
        Me.txtTidaiYatinC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTidaiYatinC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiYatinC.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine8.Location = New System.Drawing.Point(543, 541)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine8.TabIndex = 1105
        Me.JalnorexLine8.TabStop = False
        '
        'txtTidaiYatinB
        '
        Me.txtTidaiYatinB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiYatinB.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTidaiYatinB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiYatinB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiYatinB.Location = New System.Drawing.Point(382, 543)
        Me.txtTidaiYatinB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiYatinB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiYatinB.Name = "txtTidaiYatinB"
        Me.txtTidaiYatinB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTidaiYatinB.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiYatinB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinB.TabIndex = 35
        Me.txtTidaiYatinB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTidaiYatinB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiYatinB.Value = Nothing
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine9.Location = New System.Drawing.Point(380, 541)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine9.TabIndex = 1103
        Me.JalnorexLine9.TabStop = False
        '
        'txtTidaiYatinA
        '
        Me.txtTidaiYatinA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiYatinA.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTidaiYatinA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiYatinA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiYatinA.Location = New System.Drawing.Point(219, 543)
        Me.txtTidaiYatinA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiYatinA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiYatinA.Name = "txtTidaiYatinA"
        Me.txtTidaiYatinA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTidaiYatinA.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiYatinA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinA.TabIndex = 34
        Me.txtTidaiYatinA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTidaiYatinA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiYatinA.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.bottom_right
        Me.JalnorexLine26.Location = New System.Drawing.Point(217, 541)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine26.TabIndex = 1101
        Me.JalnorexLine26.TabStop = False
        '
        'txtGaityuKotinC
        '
        Me.txtGaityuKotinC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaityuKotinC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaityuKotinC.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtGaityuKotinC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaityuKotinC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGaityuKotinC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGaityuKotinC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
