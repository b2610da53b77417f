Partial Public Class frmShzKazeiTorihikiF
    Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナで必要です。 "
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKamoku2B
        '
        Me.txtKamoku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2B.TabIndex = 23
        Me.txtKamoku2B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamoku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamoku2B.Value = Nothing
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(380, 429)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine67.TabIndex = 1037
        Me.JalnorexLine67.TabStop = False
        '
        'txtKamoku2A
        '
        Me.txtKamoku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku2A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKamoku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku2A.Location = New System.Drawing.Point(219, 439)
        Me.txtKamoku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku2A.Name = "txtKamoku2A"
        Me.txtKamoku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2A.TabIndex = 22
        Me.txtKamoku2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKamoku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKamoku2A.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.Location = New System.Drawing.Point(217, 429)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine68.TabIndex = 1035
        Me.JalnorexLine68.TabStop = False
        '
        'txtKyuryoTinginC
        '
        Me.txtKyuryoTinginC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuryoTinginC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuryoTinginC.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKyuryoTinginC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuryoTinginC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuryoTinginC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKyuryoTinginC.Location = New System.Drawing.Point(545, 400)
        Me.txtKyuryoTinginC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKyuryoTinginC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKyuryoTinginC.Name = "txtKyuryoTinginC"
        Me.txtKyuryoTinginC.ReadOnly = True
        Me.txtKyuryoTinginC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyuryoTinginC.Size = New System.Drawing.Size(160, 21)
        Me.txtKyuryoTinginC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginC.TabIndex = 1034
        Me.txtKyuryoTinginC.TabStop = False
        Me.txtKyuryoTinginC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuryoTinginC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuryoTinginC.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(543, 390)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine65.TabIndex = 1033
        Me.JalnorexLine65.TabStop = False
        '
        'txtKyuryoTinginB
        '
        Me.txtKyuryoTinginB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuryoTinginB.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKyuryoTinginB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuryoTinginB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKyuryoTinginB.Location = New System.Drawing.Point(382, 400)
        Me.txtKyuryoTinginB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKyuryoTinginB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKyuryoTinginB.Name = "txtKyuryoTinginB"
        Me.txtKyuryoTinginB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyuryoTinginB.Size = New System.Drawing.Size(160, 21)
        Me.txtKyuryoTinginB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginB.TabIndex = 20
        Me.txtKyuryoTinginB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuryoTinginB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuryoTinginB.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(380, 390)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine64.TabIndex = 1031
        Me.JalnorexLine64.TabStop = False
        '
        'txtKyuryoTinginA
        '
        Me.txtKyuryoTinginA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuryoTinginA.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKyuryoTinginA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuryoTinginA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKyuryoTinginA.Location = New System.Drawing.Point(219, 400)
        Me.txtKyuryoTinginA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKyuryoTinginA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKyuryoTinginA.Name = "txtKyuryoTinginA"
        Me.txtKyuryoTinginA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyuryoTinginA.Size = New System.Drawing.Size(160, 21)
        Me.txtKyuryoTinginA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginA.TabIndex = 19
        Me.txtKyuryoTinginA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuryoTinginA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuryoTinginA.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(217, 390)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine63.TabIndex = 1029
        Me.JalnorexLine63.TabStop = False
        '
        'txtKariirekinRisiB
        '
        Me.txtKariirekinRisiB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariirekinRisiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariirekinRisiB.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKariirekinRisiB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariirekinRisiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKariirekinRisiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariirekinRisiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariirekinRisiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKariirekinRisiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKariirekinRisiB.Location = New System.Drawing.Point(382, 322)
        Me.txtKariirekinRisiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKariirekinRisiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKariirekinRisiB.Name = "txtKariirekinRisiB"
        Me.txtKariirekinRisiB.ReadOnly = True
        Me.txtKariirekinRisiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariirekinRisiB.Size = New System.Drawing.Size(160, 21)
        Me.txtKariirekinRisiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariirekinRisiB.TabIndex = 16
        Me.txtKariirekinRisiB.TabStop = False
        Me.txtKariirekinRisiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKariirekinRisiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariirekinRisiB.Value = Nothing
        '
        'txtKariirekinRisiA
        '
        Me.txtKariirekinRisiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariirekinRisiA.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKariirekinRisiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKariirekinRisiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariirekinRisiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariirekinRisiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKariirekinRisiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKariirekinRisiA.Location = New System.Drawing.Point(219, 322)
        Me.txtKariirekinRisiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKariirekinRisiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKariirekinRisiA.Name = "txtKariirekinRisiA"
        Me.txtKariirekinRisiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariirekinRisiA.Size = New System.Drawing.Size(160, 21)
        Me.txtKariirekinRisiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariirekinRisiA.TabIndex = 15
        Me.txtKariirekinRisiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKariirekinRisiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariirekinRisiA.Value = Nothing
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(380, 312)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine61.TabIndex = 1024
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(217, 312)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine62.TabIndex = 1023
        Me.JalnorexLine62.TabStop = False
        '
        'txtSozeikokaC
        '
        Me.txtSozeikokaC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSozeikokaC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaC.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSozeikokaC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSozeikokaC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaC.Location = New System.Drawing.Point(545, 166)
        Me.txtSozeikokaC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaC.Name = "txtSozeikokaC"
        Me.txtSozeikokaC.ReadOnly = True
        Me.txtSozeikokaC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeikokaC.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaC.TabIndex = 1022
        Me.txtSozeikokaC.TabStop = False
        Me.txtSozeikokaC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSozeikokaC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeikokaC.Value = Nothing
        '
        'txtSozeikokaB
        '
        Me.txtSozeikokaB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaB.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSozeikokaB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaB.Location = New System.Drawing.Point(382, 166)
        Me.txtSozeikokaB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaB.Name = "txtSozeikokaB"
        Me.txtSozeikokaB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeikokaB.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaB.TabIndex = 9
        Me.txtSozeikokaB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSozeikokaB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeikokaB.Value = Nothing
        '
        'txtSozeikokaA
        '
        Me.txtSozeikokaA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaA.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSozeikokaA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaA.Location = New System.Drawing.Point(219, 166)
        Me.txtSozeikokaA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaA.Name = "txtSozeikokaA"
        Me.txtSozeikokaA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeikokaA.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaA.TabIndex = 8
        Me.txtSozeikokaA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSozeikokaA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeikokaA.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(543, 156)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine59.TabIndex = 1019
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(380, 156)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine58.TabIndex = 1018
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(217, 156)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine57.TabIndex = 1017
        Me.JalnorexLine57.TabStop = False
        '
        'lblKeihiTotal
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKeihiTotal.Appearance = Appearance10
        Me.lblKeihiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihiTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihiTotal.Location = New System.Drawing.Point(35, 507)
        Me.lblKeihiTotal.Name = "lblKeihiTotal"
        Me.lblKeihiTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeihiTotal.Size = New System.Drawing.Size(150, 40)
        Me.lblKeihiTotal.TabIndex = 1009
        Me.lblKeihiTotal.Text = "計"
        '
        'ItemNumberLabel14
        '
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel14.Appearance = Appearance18
        Me.ItemNumberLabel14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel14.Location = New System.Drawing.Point(184, 507)
        Me.ItemNumberLabel14.Name = "ItemNumberLabel14"
        Me.ItemNumberLabel14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel14.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel14.TabIndex = 947
        Me.ItemNumberLabel14.Text = "⑭"
        '
        'ItemNumberLabel13
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel13.Appearance = Appearance22
        Me.ItemNumberLabel13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel13.Location = New System.Drawing.Point(184, 468)
        Me.ItemNumberLabel13.Name = "ItemNumberLabel13"
        Me.ItemNumberLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel13.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel13.TabIndex = 946
        Me.ItemNumberLabel13.Text = "⑬"
        '
        'ItemNumberLabel12
        '
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel12.Appearance = Appearance23
        Me.ItemNumberLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel12.Location = New System.Drawing.Point(184, 429)
        Me.ItemNumberLabel12.Name = "ItemNumberLabel12"
        Me.ItemNumberLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel12.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel12.TabIndex = 944
        Me.ItemNumberLabel12.Text = "⑫"
        '
        'ItemNumberLabel11
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel11.Appearance = Appearance24
        Me.ItemNumberLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel11.Location = New System.Drawing.Point(184, 390)
        Me.ItemNumberLabel11.Name = "ItemNumberLabel11"
        Me.ItemNumberLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel11.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel11.TabIndex = 938
        Me.ItemNumberLabel11.Text = "⑪"
        '
        'ItemNumberLabel10
        '
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel10.Appearance = Appearance25
        Me.ItemNumberLabel10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel10.Location = New System.Drawing.Point(184, 351)
        Me.ItemNumberLabel10.Name = "ItemNumberLabel10"
        Me.ItemNumberLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel10.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel10.TabIndex = 942
        Me.ItemNumberLabel10.Text = "⑩"
        '
        'ItemNumberLabel9
        '
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel9.Appearance = Appearance26
        Me.ItemNumberLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel9.Location = New System.Drawing.Point(184, 312)
        Me.ItemNumberLabel9.Name = "ItemNumberLabel9"
        Me.ItemNumberLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel9.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel9.TabIndex = 940
        Me.ItemNumberLabel9.Text = "⑨"
    End Sub

#End Region


End Class
