Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim LabelAppearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShiireKojo5I
        '
        Me.txtShiireKojo5I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5I.TabIndex = 7
        Me.txtShiireKojo5I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo5I.Value = Nothing
        '
        'txtShiireKojo2Ro
        '
        Me.txtShiireKojo2Ro.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiireKojo2Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo2Ro.ClearAction = GrapeCity.Win.Input.ClearAction.CellContentBlank
        Me.txtShiireKojo2Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2Ro.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo2Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2Ro.Location = New System.Drawing.Point(451, 110)
        Me.txtShiireKojo2Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo2Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo2Ro.Name = "txtShiireKojo2Ro"
        Me.txtShiireKojo2Ro.ReadOnly = True
        Me.txtShiireKojo2Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MovePreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo2Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo2Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2Ro.TabIndex = 4
        Me.txtShiireKojo2Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo2Ro.Value = Nothing
        '
        'txtShiireKojo2I
        '
        Me.txtShiireKojo2I.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiireKojo2I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo2I.ClearAction = GrapeCity.Win.Input.ClearAction.CellContentBlank
        Me.txtShiireKojo2I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo2I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2I.Location = New System.Drawing.Point(267, 110)
        Me.txtShiireKojo2I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo2I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo2I.Name = "txtShiireKojo2I"
        Me.txtShiireKojo2I.ReadOnly = True
        Me.txtShiireKojo2I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MovePreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo2I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo2I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2I.TabIndex = 3
        Me.txtShiireKojo2I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo2I.Value = Nothing
        '
        'txtSonota
        '
        Me.txtSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSonota.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Open
        Me.txtSonota.IsScaleChanging = False
        Me.txtSonota.Location = New System.Drawing.Point(310, 623)
        Me.txtSonota.MaxLength = 44
        Me.txtSonota.MaxRow = 3
        Me.txtSonota.Name = "txtSonota"
        Me.txtSonota.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtSonota.Size = New System.Drawing.Size(360, 58)
        Me.txtSonota.TabIndex = 22
        Me.txtSonota.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'chkSiireKingaku
        '
        Me.chkSiireKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSiireKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSiireKingaku.Location = New System.Drawing.Point(16, 657)
        Me.chkSiireKingaku.Name = "chkSiireKingaku"
        Me.chkSiireKingaku.Size = New System.Drawing.Size(138, 20)
        Me.chkSiireKingaku.TabIndex = 20
        Me.chkSiireKingaku.Text = "仕入金額・経費の増加"
        '
        'chkKoteiSisan
        '
        Me.chkKoteiSisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKoteiSisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKoteiSisan.Location = New System.Drawing.Point(16, 627)
        Me.chkKoteiSisan.Name = "chkKoteiSisan"
        Me.chkKoteiSisan.Size = New System.Drawing.Size(120, 20)
        Me.chkKoteiSisan.TabIndex = 19
        Me.chkKoteiSisan.Text = "固定資産等の購入"
        '
        'chkSonota
        '
        Me.chkSonota.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSonota.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSonota.Location = New System.Drawing.Point(239, 641)
        Me.chkSonota.Name = "chkSonota"
        Me.chkSonota.Size = New System.Drawing.Size(53, 20)
        Me.chkSonota.TabIndex = 21
        Me.chkSonota.Text = "その他"
        '
        'txtShiireKojo1Ro
        '
        Me.txtShiireKojo1Ro.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiireKojo1Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo1Ro.ClearAction = GrapeCity.Win.Input.ClearAction.CellContentBlank
        Me.txtShiireKojo1Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1Ro.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo1Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1Ro.Location = New System.Drawing.Point(451, 71)
        Me.txtShiireKojo1Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo1Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo1Ro.Name = "txtShiireKojo1Ro"
        Me.txtShiireKojo1Ro.ReadOnly = True
        Me.txtShiireKojo1Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MovePreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo1Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo1Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1Ro.TabIndex = 2
        Me.txtShiireKojo1Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo1Ro.Value = Nothing
        '
        'txtShiireKojo1Kazeishiire
        '
        Me.txtShiireKojo1Kazeishiire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo1Kazeishiire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo1Kazeishiire.ClearAction = GrapeCity.Win.Input.ClearAction.CellContentBlank
        Me.txtShiireKojo1Kazeishiire.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo1Kazeishiire.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1Kazeishiire.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1Kazeishiire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo1Kazeishiire.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1Kazeishiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo1Kazeishiire.Location = New System.Drawing.Point(635, 71)
        Me.txtShiireKojo1Kazeishiire.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo1Kazeishiire.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo1Kazeishiire.Name = "txtShiireKojo1Kazeishiire"
        Me.txtShiireKojo1Kazeishiire.ReadOnly = True
        Me.txtShiireKojo1Kazeishiire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MovePreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo1Kazeishiire.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo1Kazeishiire.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1Kazeishiire.TabIndex = 0
        Me.txtShiireKojo1Kazeishiire.TabStop = False
        Me.txtShiireKojo1Kazeishiire.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo1Kazeishiire.Value = Nothing
        '
        'txtShiireKojo1I
        '
        Me.txtShiireKojo1I.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiireKojo1I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo1I.ClearAction = GrapeCity.Win.Input.ClearAction.CellContentBlank
        Me.txtShiireKojo1I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo1I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1I.Location = New System.Drawing.Point(267, 71)
        Me.txtShiireKojo1I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo1I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo1I.Name = "txtShiireKojo1I"
        Me.txtShiireKojo1I.ReadOnly = True
        Me.txtShiireKojo1I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(((((GrapeCity.Win.Input.KeyActions.Add Or GrapeCity.Win.Input.KeyActions.Subtract) _
            Or GrapeCity.Win.Input.KeyActions.Multiply) _
            Or GrapeCity.Win.Input.KeyActions.Divide) _
            Or GrapeCity.Win.Input.KeyActions.VK_Ctrl), GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MovePreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo1I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo1I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.NotSet, False, GrapeCity.Win.Input.Visibility.NotSet, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1I.TabIndex = 1
        Me.txtShiireKojo1I.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShiireKojo1I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo1I.Value = Nothing
        '
        'lblKazeisiiredaka
        '
        LabelAppearance10.TextHAlignAsString = "Center"
        LabelAppearance10.TextVAlignAsString = "Bottom"
        Me.lblKazeisiiredaka.Appearance = LabelAppearance10
        Me.lblKazeisiiredaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeisiiredaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeisiiredaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeisiiredaka.Location = New System.Drawing.Point(625, 24)
        Me.lblKazeisiiredaka.Name = "lblKazeisiiredaka"
        Me.lblKazeisiiredaka.Size = New System.Drawing.Size(185, 40)
        Me.lblKazeisiiredaka.TabIndex = 6
        Me.lblKazeisiiredaka.Text = "課 税 仕 入 高"
        '
        'lblRoran
        '
        LabelAppearance11.TextHAlignAsString = "Center"
        LabelAppearance11.TextVAlignAsString = "Middle"
        Me.lblRoran.Appearance = LabelAppearance11
        Me.lblRoran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRoran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRoran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRoran.Location = New System.Drawing.Point(441, 24)
        Me.lblRoran.Name = "lblRoran"
        Me.lblRoran.Size = New System.Drawing.Size(185, 40)
        Me.lblRoran.TabIndex = 137
        Me.lblRoran.Text = "左のうち課税仕入" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "れにならないもの"
        '
        'lblIran
        '
        LabelAppearance12.TextHAlignAsString = "Center"
        LabelAppearance12.TextVAlignAsString = "Bottom"
        Me.lblIran.Appearance = LabelAppearance12
        Me.lblIran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIran.Location = New System.Drawing.Point(257, 24)
        Me.lblIran.Name = "lblIran"
        Me.lblIran.Size = New System.Drawing.Size(185, 40)
        Me.lblIran.TabIndex = 136
        Me.lblIran.Text = "決算額・取得価額"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine88.LineWidth = 2
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 993)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(2, 74)
        Me.JalnorexLine88.TabIndex = 135
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine87.LineWidth = 2
        Me.JalnorexLine87.Location = New System.Drawing.Point(0, 721)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(2, 235)
        Me.JalnorexLine87.TabIndex = 134
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine86.LineWidth = 2
        Me.JalnorexLine86.Location = New System.Drawing.Point(0, 620)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(2, 64)
        Me.JalnorexLine86.TabIndex = 133
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 992)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(656, 76)
        Me.JalnorexLine80.TabIndex = 128
        Me.JalnorexLine80.TabStop = False
        '
        'lblTokushuJijo
        '
        Me.lblTokushuJijo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokushuJijo.Location = New System.Drawing.Point(2, 972)
        Me.lblTokushuJijo.Name = "lblTokushuJijo"
        Me.lblTokushuJijo.Size = New System.Drawing.Size(230, 16)
        Me.lblTokushuJijo.TabIndex = 127
        Me.lblTokushuJijo.Text = "〔本年中の特殊事情〕"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine64.Location = New System.Drawing.Point(588, 760)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine64.TabIndex = 111
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine63.Location = New System.Drawing.Point(439, 760)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine63.TabIndex = 110
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine62.Location = New System.Drawing.Point(298, 760)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine62.TabIndex = 109
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine60.Location = New System.Drawing.Point(0, 760)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(112, 50)
        Me.JalnorexLine60.TabIndex = 106
        Me.JalnorexLine60.TabStop = False
        '
        'lblTorihikisakiAddress1
        '
        LabelAppearance13.TextHAlignAsString = "Center"
        LabelAppearance13.TextVAlignAsString = "Middle"
        Me.lblTorihikisakiAddress1.Appearance = LabelAppearance13
        Me.lblTorihikisakiAddress1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTorihikisakiAddress1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorihikisakiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorihikisakiAddress1.Location = New System.Drawing.Point(588, 721)
        Me.lblTorihikisakiAddress1.Name = "lblTorihikisakiAddress1"
        Me.lblTorihikisakiAddress1.Size = New System.Drawing.Size(219, 40)
        Me.lblTorihikisakiAddress1.TabIndex = 105
        Me.lblTorihikisakiAddress1.Text = "取引先の住所（所在地）"
        '
        'lblShutokuNengappi1
        '
        LabelAppearance14.TextHAlignAsString = "Center"
        LabelAppearance14.TextVAlignAsString = "Middle"
        Me.lblShutokuNengappi1.Appearance = LabelAppearance14
        Me.lblShutokuNengappi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShutokuNengappi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShutokuNengappi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuNengappi1.Location = New System.Drawing.Point(111, 721)
        Me.lblShutokuNengappi1.Name = "lblShutokuNengappi1"
        Me.lblShutokuNengappi1.Size = New System.Drawing.Size(188, 40)
        Me.lblShutokuNengappi1.TabIndex = 102
        Me.lblShutokuNengappi1.Text = "取得年月日"
        '
        'lblSisanShurui1
        '
        LabelAppearance15.TextHAlignAsString = "Center"
        LabelAppearance15.TextVAlignAsString = "Middle"
        Me.lblSisanShurui1.Appearance = LabelAppearance15
        Me.lblSisanShurui1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSisanShurui1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSisanShurui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSisanShurui1.Location = New System.Drawing.Point(0, 721)
        Me.lblSisanShurui1.Name = "lblSisanShurui1"
        Me.lblSisanShurui1.Size = New System.Drawing.Size(112, 40)
        Me.lblSisanShurui1.TabIndex = 101
        Me.lblSisanShurui1.Text = "資産の種類等"
        '
        'lblKoteiSisanShutokuJokyo
        '
        Me.lblKoteiSisanShutokuJokyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiSisanShutokuJokyo.Location = New System.Drawing.Point(2, 700)
        Me.lblKoteiSisanShutokuJokyo.Name = "lblKoteiSisanShutokuJokyo"
        Me.lblKoteiSisanShutokuJokyo.Size = New System.Drawing.Size(206, 16)
        Me.lblKoteiSisanShutokuJokyo.TabIndex = 100
        Me.lblKoteiSisanShutokuJokyo.Text = "３" & Global.Microsoft.VisualBasic.ChrW(12288) & "固定資産等の取得状況"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine57.Location = New System.Drawing.Point(306, 620)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(367, 64)
        Me.JalnorexLine57.TabIndex = 99
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(224, 620)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(5, 64)
        Me.JalnorexLine56.TabIndex = 98
        Me.JalnorexLine56.TabStop = False
        '
        'lblKanpuSinkokuRiyu
        '
        Me.lblKanpuSinkokuRiyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuSinkokuRiyu.Location = New System.Drawing.Point(2, 600)
        Me.lblKanpuSinkokuRiyu.Name = "lblKanpuSinkokuRiyu"
        Me.lblKanpuSinkokuRiyu.Size = New System.Drawing.Size(310, 16)
        Me.lblKanpuSinkokuRiyu.TabIndex = 91
        Me.lblKanpuSinkokuRiyu.Text = "２" & Global.Microsoft.VisualBasic.ChrW(12288) & "還付申告となった主な理由"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.centralx
        Me.JalnorexLine52.LineWidth = 2
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 582)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(809, 2)
        Me.JalnorexLine52.TabIndex = 90
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine51.Location = New System.Drawing.Point(625, 542)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine51.TabIndex = 89
        Me.JalnorexLine51.TabStop = False
        '
        'lblSiireKojogaku2
        '
        LabelAppearance16.TextHAlignAsString = "Center"
        LabelAppearance16.TextVAlignAsString = "Middle"
        Me.lblSiireKojogaku2.Appearance = LabelAppearance16
        Me.lblSiireKojogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiireKojogaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSiireKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiireKojogaku2.JustifyFull = True
        Me.lblSiireKojogaku2.JustifyPaddingLeft = 10
        Me.lblSiireKojogaku2.JustifyPaddingRight = 10
        Me.lblSiireKojogaku2.Location = New System.Drawing.Point(257, 542)
        Me.lblSiireKojogaku2.Name = "lblSiireKojogaku2"
        Me.lblSiireKojogaku2.Size = New System.Drawing.Size(369, 40)
        Me.lblSiireKojogaku2.TabIndex = 88
        Me.lblSiireKojogaku2.Text = "⑫に対する消費税額（詳しくは「手引」参照）"
        '
        'lblNo13
        '
        LabelAppearance17.TextHAlignAsString = "Center"
        LabelAppearance17.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = LabelAppearance17
        Me.lblNo13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(227, 542)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(31, 40)
        Me.lblNo13.TabIndex = 87
        Me.lblNo13.Text = "⑬"
        '
        'lblSiireKojogaku1
        '
        LabelAppearance18.TextHAlignAsString = "Center"
        LabelAppearance18.TextVAlignAsString = "Middle"
        Me.lblSiireKojogaku1.Appearance = LabelAppearance18
        Me.lblSiireKojogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiireKojogaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSiireKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiireKojogaku1.JustifyFull = True
        Me.lblSiireKojogaku1.JustifyPaddingLeft = 10
        Me.lblSiireKojogaku1.JustifyPaddingRight = 10
        Me.lblSiireKojogaku1.Location = New System.Drawing.Point(0, 542)
        Me.lblSiireKojogaku1.Name = "lblSiireKojogaku1"
        Me.lblSiireKojogaku1.Size = New System.Drawing.Size(228, 40)
        Me.lblSiireKojogaku1.TabIndex = 86
        Me.lblSiireKojogaku1.Text = "仕入控除税額"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(1, 538)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(809, 5)
        Me.JalnorexLine50.TabIndex = 85
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine49.Location = New System.Drawing.Point(625, 501)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine49.TabIndex = 84
        Me.JalnorexLine49.TabStop = False
        '
        'lblKazeisiiredakaGokei2
        '
        LabelAppearance19.TextHAlignAsString = "Center"
        LabelAppearance19.TextVAlignAsString = "Middle"
        Me.lblKazeisiiredakaGokei2.Appearance = LabelAppearance19
        Me.lblKazeisiiredakaGokei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeisiiredakaGokei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeisiiredakaGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeisiiredakaGokei2.JustifyFull = True
        Me.lblKazeisiiredakaGokei2.JustifyPaddingLeft = 10
        Me.lblKazeisiiredakaGokei2.JustifyPaddingRight = 10
        Me.lblKazeisiiredakaGokei2.Location = New System.Drawing.Point(257, 501)
        Me.lblKazeisiiredakaGokei2.Name = "lblKazeisiiredakaGokei2"
        Me.lblKazeisiiredakaGokei2.Size = New System.Drawing.Size(369, 40)
        Me.lblKazeisiiredakaGokei2.TabIndex = 83
        Me.lblKazeisiiredakaGokei2.Text = "④、⑦、⑪の合計額を書いてください。"
        '
        'lblNo12
        '
        LabelAppearance20.TextHAlignAsString = "Center"
        LabelAppearance20.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = LabelAppearance20
        Me.lblNo12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(227, 501)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(31, 40)
        Me.lblNo12.TabIndex = 82
        Me.lblNo12.Text = "⑫"
        '
        'lblKazeisiiredakaGokei1
        '
        LabelAppearance21.TextHAlignAsString = "Center"
        LabelAppearance21.TextVAlignAsString = "Middle"
        Me.lblKazeisiiredakaGokei1.Appearance = LabelAppearance21
        Me.lblKazeisiiredakaGokei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeisiiredakaGokei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeisiiredakaGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeisiiredakaGokei1.JustifyFull = True
        Me.lblKazeisiiredakaGokei1.JustifyPaddingLeft = 10
        Me.lblKazeisiiredakaGokei1.JustifyPaddingRight = 10
        Me.lblKazeisiiredakaGokei1.Location = New System.Drawing.Point(0, 501)
        Me.lblKazeisiiredakaGokei1.Name = "lblKazeisiiredakaGokei1"
        Me.lblKazeisiiredakaGokei1.Size = New System.Drawing.Size(228, 40)
        Me.lblKazeisiiredakaGokei1.TabIndex = 81
        Me.lblKazeisiiredakaGokei1.Text = "課税仕入高の合計額"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine45.Location = New System.Drawing.Point(625, 459)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine45.TabIndex = 79
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine46.Location = New System.Drawing.Point(441, 459)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine46.TabIndex = 78
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
    End Sub

End Class
