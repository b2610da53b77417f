Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win.Misc

Partial Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase


    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKessangaku7
        '
        Me.txtKessangaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku7.Name = "txtKessangaku7"
        Me.txtKessangaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKessangaku7.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku7.TabIndex = 11
        Me.txtKessangaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku7.Value = Nothing
        '
        'txtKazeiShiireIgai6
        '
        Me.txtKazeiShiireIgai6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiShiireIgai6.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKazeiShiireIgai6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai6.Location = New System.Drawing.Point(465, 347)
        Me.txtKazeiShiireIgai6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai6.Name = "txtKazeiShiireIgai6"
        Me.txtKazeiShiireIgai6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKazeiShiireIgai6.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai6.TabIndex = 10
        Me.txtKazeiShiireIgai6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireIgai6.Value = Nothing
        '
        'txtKessangaku6
        '
        Me.txtKessangaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKessangaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKessangaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku6.Location = New System.Drawing.Point(277, 347)
        Me.txtKessangaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku6.Name = "txtKessangaku6"
        Me.txtKessangaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKessangaku6.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku6.TabIndex = 9
        Me.txtKessangaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku6.Value = Nothing
        '
        'txtKazeiShiireIgai2
        '
        Me.txtKazeiShiireIgai2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiShiireIgai2.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKazeiShiireIgai2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai2.Location = New System.Drawing.Point(465, 149)
        Me.txtKazeiShiireIgai2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai2.Name = "txtKazeiShiireIgai2"
        Me.txtKazeiShiireIgai2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKazeiShiireIgai2.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai2.TabIndex = 4
        Me.txtKazeiShiireIgai2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireIgai2.Value = Nothing
        '
        'txtKessangaku2
        '
        Me.txtKessangaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKessangaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKessangaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku2.Location = New System.Drawing.Point(277, 149)
        Me.txtKessangaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku2.Name = "txtKessangaku2"
        Me.txtKessangaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKessangaku2.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku2.TabIndex = 3
        Me.txtKessangaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku2.Value = Nothing
        '
        'txtKazeiShiireIgai1
        '
        Me.txtKazeiShiireIgai1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiShiireIgai1.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKazeiShiireIgai1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai1.Location = New System.Drawing.Point(465, 109)
        Me.txtKazeiShiireIgai1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai1.Name = "txtKazeiShiireIgai1"
        Me.txtKazeiShiireIgai1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKazeiShiireIgai1.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai1.TabIndex = 2
        Me.txtKazeiShiireIgai1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireIgai1.Value = Nothing
        '
        'txtKessangaku1
        '
        Me.txtKessangaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKessangaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKessangaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku1.Location = New System.Drawing.Point(277, 109)
        Me.txtKessangaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku1.Name = "txtKessangaku1"
        Me.txtKessangaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKessangaku1.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku1.TabIndex = 1
        Me.txtKessangaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku1.Value = Nothing
        '
        'lblShohizeigaku
        '
        appearance93.TextHAlignAsString = "Left"
        appearance93.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = appearance93
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.JustifyPaddingLeft = 10
        Me.lblShohizeigaku.JustifyPaddingRight = 10
        Me.lblShohizeigaku.Location = New System.Drawing.Point(265, 499)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(377, 40)
        Me.lblShohizeigaku.TabIndex = 1662
        Me.lblShohizeigaku.Text = " ⑤＋⑨の金額に対する消費税額"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine35.Location = New System.Drawing.Point(641, 499)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine35.TabIndex = 1661
        Me.JalnorexLine35.TabStop = False
        '
        'NumberLabel10
        '
        appearance94.TextHAlignAsString = "Center"
        appearance94.TextVAlignAsString = "Middle"
        Me.NumberLabel10.Appearance = appearance94
        Me.NumberLabel10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel10.Location = New System.Drawing.Point(234, 499)
        Me.NumberLabel10.Name = "lblNo10"
        Me.NumberLabel10.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel10.TabIndex = 1660
        Me.NumberLabel10.Text = "⑩"
        '
        'lblShiireKojoZeigaku
        '
        appearance95.TextHAlignAsString = "Center"
        appearance95.TextVAlignAsString = "Middle"
        Me.lblShiireKojoZeigaku.Appearance = appearance95
        Me.lblShiireKojoZeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiireKojoZeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShiireKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiireKojoZeigaku.JustifyFull = True
        Me.lblShiireKojoZeigaku.JustifyPaddingLeft = 10
        Me.lblShiireKojoZeigaku.JustifyPaddingRight = 10
        Me.lblShiireKojoZeigaku.Location = New System.Drawing.Point(8, 499)
        Me.lblShiireKojoZeigaku.Name = "lblShiireKojoZeigaku"
        Me.lblShiireKojoZeigaku.Size = New System.Drawing.Size(227, 40)
        Me.lblShiireKojoZeigaku.TabIndex = 1659
        Me.lblShiireKojoZeigaku.Text = "課税仕入れ等の税額の合計額"
        '
        'txtKazeiShiiredaka8
        '
        Me.txtKazeiShiiredaka8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka8.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiShiiredaka8.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKazeiShiiredaka8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka8.Location = New System.Drawing.Point(653, 425)
        Me.txtKazeiShiiredaka8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka8.Name = "txtKazeiShiiredaka8"
        Me.txtKazeiShiiredaka8.ReadOnly = True
        Me.txtKazeiShiiredaka8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKazeiShiiredaka8.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka8.TabIndex = 23
        Me.txtKazeiShiiredaka8.TabStop = False
        Me.txtKazeiShiiredaka8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka8.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine32.Location = New System.Drawing.Point(641, 417)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine32.TabIndex = 1657
        Me.JalnorexLine32.TabStop = False
        '
        'lblNo8
        '
        appearance96.TextHAlignAsString = "Center"
        appearance96.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = appearance96
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(234, 417)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(32, 40)
        Me.lblNo8.TabIndex = 1656
        Me.lblNo8.Text = "⑧"
        '
        'lblSonota2
        '
        appearance97.TextHAlignAsString = "Center"
        appearance97.TextVAlignAsString = "Middle"
        Me.lblSonota2.Appearance = appearance97
        Me.lblSonota2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonota2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSonota2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonota2.JustifyFull = True
        Me.lblSonota2.JustifyPaddingLeft = 20
        Me.lblSonota2.JustifyPaddingRight = 20
        Me.lblSonota2.Location = New System.Drawing.Point(39, 417)
        Me.lblSonota2.Name = "lblSonota2"
        Me.lblSonota2.Size = New System.Drawing.Size(196, 40)
        Me.lblSonota2.TabIndex = 1655
        Me.lblSonota2.Text = "その他"
        '
        'txtKazeiShiiredaka7
        '
        Me.txtKazeiShiiredaka7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka7.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiShiiredaka7.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKazeiShiiredaka7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka7.Location = New System.Drawing.Point(653, 386)
        Me.txtKazeiShiiredaka7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka7.Name = "txtKazeiShiiredaka7"
        Me.txtKazeiShiiredaka7.ReadOnly = True
        Me.txtKazeiShiiredaka7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKazeiShiiredaka7.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka7.TabIndex = 20
        Me.txtKazeiShiiredaka7.TabStop = False
        Me.txtKazeiShiiredaka7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka7.Value = Nothing
        '
        'txtKazeiShiiredaka6
        '
        Me.txtKazeiShiiredaka6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiShiiredaka6.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtKazeiShiiredaka6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka6.Location = New System.Drawing.Point(653, 347)
        Me.txtKazeiShiiredaka6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka6.Name = "txtKazeiShiiredaka6"
        Me.txtKazeiShiiredaka6.ReadOnly = True
        Me.txtKazeiShiiredaka6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKazeiShiiredaka6.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka6.TabIndex = 17
        Me.txtKazeiShiiredaka6.TabStop = False
        Me.txtKazeiShiiredaka6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka6.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine22.Location = New System.Drawing.Point(641, 378)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine22.TabIndex = 1653
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine23.Location = New System.Drawing.Point(453, 378)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine23.TabIndex = 1652
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine27.Location = New System.Drawing.Point(265, 378)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine27.TabIndex = 1651
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine28.Location = New System.Drawing.Point(641, 339)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine28.TabIndex = 1650
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine29.Location = New System.Drawing.Point(453, 339)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine29.TabIndex = 1649
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalSingle
        Me.JalnorexLine30.Location = New System.Drawing.Point(265, 339)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine30.TabIndex = 1648
        Me.JalnorexLine30.TabStop = False
        '
        'NumberLabel7
        '
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Middle"
        Me.NumberLabel7.Appearance = appearance98
        Me.NumberLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel7.Location = New System.Drawing.Point(234, 378)
        Me.NumberLabel7.Name = "lblNo7"
        Me.NumberLabel7.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel7.TabIndex = 1647
        Me.NumberLabel7.Text = "⑦"
        '
        'lblKurinobeShisan
        '
        appearance99.TextHAlignAsString = "Center"
        appearance99.TextVAlignAsString = "Middle"
        Me.lblKurinobeShisan.Appearance = appearance99
        Me.lblKurinobeShisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurinobeShisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKurinobeShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurinobeShisan.JustifyFull = True
        Me.lblKurinobeShisan.JustifyPaddingLeft = 20
        Me.lblKurinobeShisan.JustifyPaddingRight = 20
        Me.lblKurinobeShisan.Location = New System.Drawing.Point(39, 378)
        Me.lblKurinobeShisan.Name = "lblKurinobeShisan"
        Me.lblKurinobeShisan.Size = New System.Drawing.Size(196, 40)
        Me.lblKurinobeShisan.TabIndex = 1645
        Me.lblKurinobeShisan.Text = "繰延資産"
        '
        'lblShisanKamoku
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblShisanKamoku.Appearance = appearance100
        Me.lblShisanKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShisanKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanKamoku.Location = New System.Drawing.Point(8, 339)
        Me.lblShisanKamoku.Name = "lblShisanKamoku"
        Me.lblShisanKamoku.Size = New System.Drawing.Size(32, 156)
        Me.lblShisanKamoku.TabIndex = 1644
        Me.lblShisanKamoku.Text = "資" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "産" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "科" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "目"
        '
        'lblKojoTorihikiKingaku2
        '
        Me.lblKojoTorihikiKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTorihikiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTorihikiKingaku2.Location = New System.Drawing.Point(693, 323)
        Me.lblKojoTorihikiKingaku2.Name = "lblKojoTorihikiKingaku2"
        Me.lblKojoTorihikiKingaku2.Size = New System.Drawing.Size(85, 16)
        Me.lblKojoTorihikiKingaku2.TabIndex = 1642
        Me.lblKojoTorihikiKingaku2.Text = "課税仕入高"
        '
        'lblKojoTaishogaiKingaku2
        '
        Me.lblKojoTaishogaiKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishogaiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishogaiKingaku2.JustifyFull = True
        Me.lblKojoTaishogaiKingaku2.Location = New System.Drawing.Point(488, 323)
        Me.lblKojoTaishogaiKingaku2.Name = "lblKojoTaishogaiKingaku2"
        Me.lblKojoTaishogaiKingaku2.Size = New System.Drawing.Size(139, 16)
        Me.lblKojoTaishogaiKingaku2.TabIndex = 1641
        Me.lblKojoTaishogaiKingaku2.Text = "れにならないもの"
        '
        'lblHidarinouchi2
        '
        Me.lblHidarinouchi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHidarinouchi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHidarinouchi2.JustifyFull = True
        Me.lblHidarinouchi2.Location = New System.Drawing.Point(510, 306)
        Me.lblHidarinouchi2.Name = "lblHidarinouchi2"

    End Sub

End Class
