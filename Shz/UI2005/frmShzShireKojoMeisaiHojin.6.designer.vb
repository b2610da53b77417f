Partial Public Class frmShzShireKojoMeisaiHojin
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShutokuNengappi4
        '
        Me.txtShutokuNengappi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi4.Location = New System.Drawing.Point(115, 833)
        Me.txtShutokuNengappi4.Month = 0
        Me.txtShutokuNengappi4.Name = "txtShutokuNengappi4"
        Me.txtShutokuNengappi4.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi4.TabIndex = 41
        Me.txtShutokuNengappi4.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi4.Year = 0
        '
        'txtShutokuNengappi3
        '
        Me.txtShutokuNengappi3.Day = 0
        Me.txtShutokuNengappi3.DefaultValue = New Date(CType(0, Long))
        Me.txtShutokuNengappi3.Era = ""
        Me.txtShutokuNengappi3.EraNumber = 0
        Me.txtShutokuNengappi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi3.Location = New System.Drawing.Point(115, 786)
        Me.txtShutokuNengappi3.Month = 0
        Me.txtShutokuNengappi3.Name = "txtShutokuNengappi3"
        Me.txtShutokuNengappi3.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi3.TabIndex = 36
        Me.txtShutokuNengappi3.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi3.Year = 0
        '
        'txtShutokuNengappi2
        '
        Me.txtShutokuNengappi2.Day = 0
        Me.txtShutokuNengappi2.DefaultValue = New Date(CType(0, Long))
        Me.txtShutokuNengappi2.Era = ""
        Me.txtShutokuNengappi2.EraNumber = 0
        Me.txtShutokuNengappi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi2.Location = New System.Drawing.Point(115, 735)
        Me.txtShutokuNengappi2.Month = 0
        Me.txtShutokuNengappi2.Name = "txtShutokuNengappi2"
        Me.txtShutokuNengappi2.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi2.TabIndex = 31
        Me.txtShutokuNengappi2.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi2.Year = 0
        '
        'txtShutokuNengappi1
        '
        Me.txtShutokuNengappi1.Day = 0
        Me.txtShutokuNengappi1.DefaultValue = New Date(CType(0, Long))
        Me.txtShutokuNengappi1.Era = ""
        Me.txtShutokuNengappi1.EraNumber = 0
        Me.txtShutokuNengappi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtShutokuNengappi1.Location = New System.Drawing.Point(115, 687)
        Me.txtShutokuNengappi1.Month = 0
        Me.txtShutokuNengappi1.Name = "txtShutokuNengappi1"
        Me.txtShutokuNengappi1.Size = New System.Drawing.Size(180, 21)
        Me.txtShutokuNengappi1.TabIndex = 26
        Me.txtShutokuNengappi1.Value = New Date(CType(0, Long))
        Me.txtShutokuNengappi1.Year = 0
        '
        'lblZeikomiZeinuki1
        '
        Appearance17.TextHAlignAsString = "Center"
        Me.lblZeikomiZeinuki1.Appearance = Appearance17
        Me.lblZeikomiZeinuki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeikomiZeinuki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeikomiZeinuki1.Location = New System.Drawing.Point(264, 61)
        Me.lblZeikomiZeinuki1.Name = "lblZeikomiZeinuki1"
        Me.lblZeikomiZeinuki1.Size = New System.Drawing.Size(171, 14)
        Me.lblZeikomiZeinuki1.TabIndex = 1312
        '
        'lblZeikomiZeinuki3
        '
        Appearance18.TextHAlignAsString = "Center"
        Me.lblZeikomiZeinuki3.Appearance = Appearance18
        Me.lblZeikomiZeinuki3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeikomiZeinuki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeikomiZeinuki3.Location = New System.Drawing.Point(305, 652)
        Me.lblZeikomiZeinuki3.Name = "lblZeikomiZeinuki3"
        Me.lblZeikomiZeinuki3.Size = New System.Drawing.Size(128, 19)
        Me.lblZeikomiZeinuki3.TabIndex = 1442
        '
        'lblKoteiShisan
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKoteiShisan.Appearance = Appearance19
        Me.lblKoteiShisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoteiShisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKoteiShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiShisan.JustifyFull = True
        Me.lblKoteiShisan.JustifyPaddingLeft = 10
        Me.lblKoteiShisan.JustifyPaddingRight = 10
        Me.lblKoteiShisan.Location = New System.Drawing.Point(31, 328)
        Me.lblKoteiShisan.Name = "lblKoteiShisan"
        Me.lblKoteiShisan.Size = New System.Drawing.Size(197, 40)
        Me.lblKoteiShisan.TabIndex = 1441
        Me.lblKoteiShisan.Text = "固定資産"
        '
        'lblShiiredaka
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblShiiredaka.Appearance = Appearance20
        Me.lblShiiredaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiiredaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShiiredaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiiredaka.JustifyFull = True
        Me.lblShiiredaka.JustifyPaddingLeft = 10
        Me.lblShiiredaka.JustifyPaddingRight = 10
        Me.lblShiiredaka.Location = New System.Drawing.Point(31, 78)
        Me.lblShiiredaka.Name = "lblShiiredaka"
        Me.lblShiiredaka.Size = New System.Drawing.Size(197, 40)
        Me.lblShiiredaka.TabIndex = 1440
        Me.lblShiiredaka.Text = "商品仕入高等"
        '
        'txtShiireKojo9TorihikiKingaku
        '
        Me.txtShiireKojo9TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo9TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo9TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo9TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo9TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo9TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo9TorihikiKingaku.Location = New System.Drawing.Point(635, 456)
        Me.txtShiireKojo9TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo9TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo9TorihikiKingaku.Name = "txtShiireKojo9TorihikiKingaku"
        Me.txtShiireKojo9TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo9TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo9TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo9TorihikiKingaku.TabIndex = 20
        Me.txtShiireKojo9TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo9TorihikiKingaku.Value = Nothing
        '
        'txtShiireKojo7Ro
        '
        Me.txtShiireKojo7Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo7Ro.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo7Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7Ro.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo7Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7Ro.Location = New System.Drawing.Point(451, 375)
        Me.txtShiireKojo7Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo7Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo7Ro.Name = "txtShiireKojo7Ro"
        Me.txtShiireKojo7Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo7Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo7Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7Ro.TabIndex = 17
        Me.txtShiireKojo7Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo7Ro.Value = Nothing
        '
        'txtShiireKojo7I
        '
        Me.txtShiireKojo7I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo7I.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo7I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7I.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo7I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7I.Location = New System.Drawing.Point(267, 375)
        Me.txtShiireKojo7I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo7I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo7I.Name = "txtShiireKojo7I"
        Me.txtShiireKojo7I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo7I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo7I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7I.TabIndex = 16
        Me.txtShiireKojo7I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo7I.Value = Nothing
        '
        'txtShiireKojo6Ro
        '
        Me.txtShiireKojo6Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo6Ro.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo6Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6Ro.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo6Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6Ro.Location = New System.Drawing.Point(451, 336)
        Me.txtShiireKojo6Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo6Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo6Ro.Name = "txtShiireKojo6Ro"
        Me.txtShiireKojo6Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo6Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo6Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6Ro.TabIndex = 14
        Me.txtShiireKojo6Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo6Ro.Value = Nothing
        '
        'txtShiireKojo6I
        '
        Me.txtShiireKojo6I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo6I.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo6I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6I.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo6I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6I.Location = New System.Drawing.Point(267, 336)
        Me.txtShiireKojo6I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo6I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo6I.Name = "txtShiireKojo6I"
        Me.txtShiireKojo6I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo6I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo6I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6I.TabIndex = 13
        Me.txtShiireKojo6I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo6I.Value = Nothing
        '
        'txtShiireKojo4Ro
        '
        Me.txtShiireKojo4Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo4Ro.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo4Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4Ro.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo4Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4Ro.Location = New System.Drawing.Point(451, 203)
        Me.txtShiireKojo4Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo4Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo4Ro.Name = "txtShiireKojo4Ro"
        Me.txtShiireKojo4Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo4Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo4Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4Ro.TabIndex = 10
        Me.txtShiireKojo4Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo4Ro.Value = Nothing
        '
        'txtShiireKojo4I
        '
        Me.txtShiireKojo4I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo4I.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo4I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4I.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo4I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4I.Location = New System.Drawing.Point(267, 203)
        Me.txtShiireKojo4I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo4I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo4I.Name = "txtShiireKojo4I"
        Me.txtShiireKojo4I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo4I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo4I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4I.TabIndex = 9
        Me.txtShiireKojo4I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo4I.Value = Nothing
        '
        'txtShiireKojo2Ro
        '
        Me.txtShiireKojo2Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo2Ro.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo2Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2Ro.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo2Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2Ro.Location = New System.Drawing.Point(451, 125)
        Me.txtShiireKojo2Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo2Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo2Ro.Name = "txtShiireKojo2Ro"
        Me.txtShiireKojo2Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo2Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo2Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2Ro.TabIndex = 4
        Me.txtShiireKojo2Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo2Ro.Value = Nothing
        '
        'txtShiireKojo2I
        '
        Me.txtShiireKojo2I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo2I.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo2I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2I.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo2I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2I.Location = New System.Drawing.Point(267, 125)
        Me.txtShiireKojo2I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo2I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo2I.Name = "txtShiireKojo2I"
        Me.txtShiireKojo2I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo2I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo2I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2I.TabIndex = 3
        Me.txtShiireKojo2I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo2I.Value = Nothing
        '
        'txtShiireKojo1Ro
        '
        Me.txtShiireKojo1Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo1Ro.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo1Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1Ro.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo1Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1Ro.Location = New System.Drawing.Point(451, 86)
        Me.txtShiireKojo1Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo1Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo1Ro.Name = "txtShiireKojo1Ro"
        Me.txtShiireKojo1Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo1Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo1Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1Ro.TabIndex = 1
        Me.txtShiireKojo1Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo1Ro.Value = Nothing
        '
        'txtShiireKojo1I
        '
        Me.txtShiireKojo1I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo1I.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtShiireKojo1I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1I.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo1I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1I.Location = New System.Drawing.Point(267, 86)
        Me.txtShiireKojo1I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo1I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo1I.Name = "txtShiireKojo1I"
        Me.txtShiireKojo1I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo1I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo1I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1I.TabIndex = 0
        Me.txtShiireKojo1I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo1I.Value = Nothing
        '
        'txtTorihikisakiAddress10
        '
        Me.txtTorihikisakiAddress10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Close
        Me.txtTorihikisakiAddress10.IsScaleChanging = False
        Me.txtTorihikisakiAddress10.Location = New System.Drawing.Point(591, 1116)
        Me.txtTorihikisakiAddress10.MaxLength = 30
        Me.txtTorihikisakiAddress10.MaxRow = 2
        Me.txtTorihikisakiAddress10.Name = "txtTorihikisakiAddress10"
        Me.txtTorihikisakiAddress10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress10.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress10.TabIndex = 74
        Me.txtTorihikisakiAddress10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTorihikisakiAddress9
        '
        Me.txtTorihikisakiAddress9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Close
        Me.txtTorihikisakiAddress9.IsScaleChanging = False
        Me.txtTorihikisakiAddress9.Location = New System.Drawing.Point(591, 1066)
        Me.txtTorihikisakiAddress9.MaxLength = 30
        Me.txtTorihikisakiAddress9.MaxRow = 2
        Me.txtTorihikisakiAddress9.Name = "txtTorihikisakiAddress9"
        Me.txtTorihikisakiAddress9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress9.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress9.TabIndex = 69
        Me.txtTorihikisakiAddress9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTorihikisakiShimei10
        '
        Me.txtTorihikisakiShimei10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiShimei10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiShimei10.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Close
        Me.txtTorihikisakiShimei10.IsScaleChanging = False
        Me.txtTorihikisakiShimei10.Location = New System.Drawing.Point(442, 1116)
        Me.txtTorihikisakiShimei10.MaxLength = 20
        Me.txtTorihikisakiShimei10.MaxRow = 2
        Me.txtTorihikisakiShimei10.Name = "txtTorihikisakiShimei10"
        Me.txtTorihikisakiShimei10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiShimei10.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiShimei10.TabIndex = 73
        Me.txtTorihikisakiShimei10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTorihikisakiShimei9
        '
        Me.txtTorihikisakiShimei9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiShimei9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiShimei9.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Close
        Me.txtTorihikisakiShimei9.IsScaleChanging = False
        Me.txtTorihikisakiShimei9.Location = New System.Drawing.Point(442, 1066)
        Me.txtTorihikisakiShimei9.MaxLength = 20
        Me.txtTorihikisakiShimei9.MaxRow = 2
        Me.txtTorihikisakiShimei9.Name = "txtTorihikisakiShimei9"
        Me.txtTorihikisakiShimei9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiShimei9.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiShimei9.TabIndex = 68
        Me.txtTorihikisakiShimei9.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTorihikiKingaku10
        '
        Me.txtTorihikiKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTorihikiKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
        Me.txtTorihikiKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
    End Sub

End Class
