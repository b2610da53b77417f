Partial Public Class frmShzShireKojoMeisaiHojin
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance713 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance714 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance409 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'txtTorihikiKingaku1
        '
        Me.txtTorihikiKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTorihikiKingaku1.Size = New System.Drawing.Size(136, 25)
        Me.txtTorihikiKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku1.TabIndex = 27
        Me.txtTorihikiKingaku1.Value = Nothing
        '
        'lblTorihikisakiShimei
        '
        appearance713.TextHAlignAsString = "Center"
        appearance713.TextVAlignAsString = "Middle"
        Me.lblTorihikisakiShimei.Appearance = appearance713
        Me.lblTorihikisakiShimei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTorihikisakiShimei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorihikisakiShimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorihikisakiShimei.Location = New System.Drawing.Point(439, 632)
        Me.lblTorihikisakiShimei.Name = "lblTorihikisakiShimei"
        Me.lblTorihikisakiShimei.Size = New System.Drawing.Size(150, 40)
        Me.lblTorihikisakiShimei.TabIndex = 187
        Me.lblTorihikisakiShimei.Text = "取引先の　　　　　氏名（名称）"
        '
        'lblTorihikiKingaku
        '
        appearance714.TextHAlignAsString = "Center"
        appearance714.TextVAlignAsString = "Top"
        Me.lblTorihikiKingaku.Appearance = appearance714
        Me.lblTorihikiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTorihikiKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorihikiKingaku.Location = New System.Drawing.Point(298, 632)
        Me.lblTorihikiKingaku.Name = "lblTorihikiKingaku"
        Me.lblTorihikiKingaku.Size = New System.Drawing.Size(142, 40)
        Me.lblTorihikiKingaku.TabIndex = 186
        Me.lblTorihikiKingaku.Text = "取 引 金 額 等"
        '
        'txtShiireKojo5TorihikiKingaku
        '
        Me.txtShiireKojo5TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo5TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo5TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullText
        Me.txtShiireKojo5TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo5TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo5TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo5TorihikiKingaku.Location = New System.Drawing.Point(635, 241)
        Me.txtShiireKojo5TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo5TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo5TorihikiKingaku.Name = "txtShiireKojo5TorihikiKingaku"
        Me.txtShiireKojo5TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo5TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo5TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo5TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5TorihikiKingaku.TabIndex = 12
        Me.txtShiireKojo5TorihikiKingaku.TabStop = False
        Me.txtShiireKojo5TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo5TorihikiKingaku.Value = Nothing
        '
        'txtShiireKojo4TorihikiKingaku
        '
        Me.txtShiireKojo4TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo4TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullText
        Me.txtShiireKojo4TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo4TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo4TorihikiKingaku.Location = New System.Drawing.Point(635, 203)
        Me.txtShiireKojo4TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo4TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo4TorihikiKingaku.Name = "txtShiireKojo4TorihikiKingaku"
        Me.txtShiireKojo4TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo4TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo4TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo4TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4TorihikiKingaku.TabIndex = 11
        Me.txtShiireKojo4TorihikiKingaku.TabStop = False
        Me.txtShiireKojo4TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo4TorihikiKingaku.Value = Nothing
        '
        'txtShiireKojo3TorihikiKingaku
        '
        Me.txtShiireKojo3TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo3TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo3TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullText
        Me.txtShiireKojo3TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo3TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo3TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo3TorihikiKingaku.Location = New System.Drawing.Point(635, 164)
        Me.txtShiireKojo3TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo3TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo3TorihikiKingaku.Name = "txtShiireKojo3TorihikiKingaku"
        Me.txtShiireKojo3TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo3TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo3TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo3TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3TorihikiKingaku.TabIndex = 8
        Me.txtShiireKojo3TorihikiKingaku.TabStop = False
        Me.txtShiireKojo3TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo3TorihikiKingaku.Value = Nothing
        '
        'txtShiireKojo3Ro
        '
        Me.txtShiireKojo3Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo3Ro.ClearAction = GrapeCity.Win.Input.ClearAction.NullText
        Me.txtShiireKojo3Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3Ro.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo3Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3Ro.Location = New System.Drawing.Point(451, 164)
        Me.txtShiireKojo3Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo3Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo3Ro.Name = "txtShiireKojo3Ro"
        Me.txtShiireKojo3Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo3Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo3Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3Ro.TabIndex = 7
        Me.txtShiireKojo3Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo3Ro.Value = Nothing
        '
        'txtShiireKojo3I
        '
        Me.txtShiireKojo3I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo3I.ClearAction = GrapeCity.Win.Input.ClearAction.NullText
        Me.txtShiireKojo3I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo3I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3I.Location = New System.Drawing.Point(267, 164)
        Me.txtShiireKojo3I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo3I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo3I.Name = "txtShiireKojo3I"
        Me.txtShiireKojo3I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo3I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo3I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3I.TabIndex = 6
        Me.txtShiireKojo3I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo3I.Value = Nothing
        '
        'txtShiireKojo2TorihikiKingaku
        '
        Me.txtShiireKojo2TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo2TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo2TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullText
        Me.txtShiireKojo2TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo2TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo2TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo2TorihikiKingaku.Location = New System.Drawing.Point(635, 125)
        Me.txtShiireKojo2TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo2TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo2TorihikiKingaku.Name = "txtShiireKojo2TorihikiKingaku"
        Me.txtShiireKojo2TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo2TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo2TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo2TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2TorihikiKingaku.TabIndex = 5
        Me.txtShiireKojo2TorihikiKingaku.TabStop = False
        Me.txtShiireKojo2TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo2TorihikiKingaku.Value = Nothing
        '
        'txtSonota
        '
        Me.txtSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSonota.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Close
        Me.txtSonota.IsScaleChanging = False
        Me.txtSonota.Location = New System.Drawing.Point(325, 531)
        Me.txtSonota.MaxLength = 44
        Me.txtSonota.MaxRow = 3
        Me.txtSonota.Name = "txtSonota"
        Me.txtSonota.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSonota.Size = New System.Drawing.Size(360, 58)
        Me.txtSonota.TabIndex = 24
        Me.txtSonota.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'chkMenzeiTorihiki
        '
        Me.chkMenzeiTorihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkMenzeiTorihiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkMenzeiTorihiki.Location = New System.Drawing.Point(16, 565)
        Me.chkMenzeiTorihiki.Name = "chkMenzeiTorihiki"
        Me.chkMenzeiTorihiki.Size = New System.Drawing.Size(192, 20)
        Me.chkMenzeiTorihiki.TabIndex = 22
        Me.chkMenzeiTorihiki.Text = "輸出等の免税取引の割合が高い"
        '
        'chkSetsubitoshi
        '
        Me.chkSetsubitoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSetsubitoshi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSetsubitoshi.Location = New System.Drawing.Point(16, 535)
        Me.chkSetsubitoshi.Name = "chkSetsubitoshi"
        Me.chkSetsubitoshi.Size = New System.Drawing.Size(216, 20)
        Me.chkSetsubitoshi.TabIndex = 21
        Me.chkSetsubitoshi.Text = "設備投資（高額な固定資産の購入等）"
        '
        'chkSonota
        '
        Me.chkSonota.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSonota.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSonota.Location = New System.Drawing.Point(254, 549)
        Me.chkSonota.Name = "chkSonota"
        Me.chkSonota.Size = New System.Drawing.Size(53, 20)
        Me.chkSonota.TabIndex = 23
        Me.chkSonota.Text = "その他"
        '
        'txtShiireKojo1TorihikiKingaku
        '
        Me.txtShiireKojo1TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo1TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo1TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullText
        Me.txtShiireKojo1TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo1TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo1TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo1TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo1TorihikiKingaku.Location = New System.Drawing.Point(635, 86)
        Me.txtShiireKojo1TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo1TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo1TorihikiKingaku.Name = "txtShiireKojo1TorihikiKingaku"
        Me.txtShiireKojo1TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo1TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireKojo1TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo1TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo1TorihikiKingaku.TabIndex = 2
        Me.txtShiireKojo1TorihikiKingaku.TabStop = False
        Me.txtShiireKojo1TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShiireKojo1TorihikiKingaku.Value = Nothing
        '
        'lblKojoTorihikiKingakuran
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Bottom"
        Me.lblKojoTorihikiKingakuran.Appearance = appearance45
        Me.lblKojoTorihikiKingakuran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTorihikiKingakuran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojoTorihikiKingakuran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTorihikiKingakuran.Location = New System.Drawing.Point(625, 25)
        Me.lblKojoTorihikiKingakuran.Name = "lblKojoTorihikiKingakuran"
        Me.lblKojoTorihikiKingakuran.Size = New System.Drawing.Size(185, 54)
        Me.lblKojoTorihikiKingakuran.TabIndex = 138
        '
        'lblRoran
        '
        appearance46.TextHAlignAsString = "Center"
        appearance46.TextVAlignAsString = "Bottom"
        Me.lblRoran.Appearance = appearance46
        Me.lblRoran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRoran.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRoran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRoran.Location = New System.Drawing.Point(441, 25)
        Me.lblRoran.Name = "lblRoran"
        Me.lblRoran.Size = New System.Drawing.Size(185, 54)
        Me.lblRoran.TabIndex = 137
        '
        'lblIran1
        '
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblIran1.Appearance = appearance47
        Me.lblIran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIran1.Location = New System.Drawing.Point(257, 25)
        Me.lblIran1.Name = "lblIran1"
        Me.lblIran1.Size = New System.Drawing.Size(185, 54)
        Me.lblIran1.TabIndex = 136
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Synthetics
        Me.JalnorexLine88.LineWidth = 2
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 994)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(2, 74)
        Me.JalnorexLine88.TabIndex = 135
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine64.Location = New System.Drawing.Point(588, 671)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine64.TabIndex = 111
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine63.Location = New System.Drawing.Point(439, 671)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine63.TabIndex = 110
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine62.Location = New System.Drawing.Point(298, 671)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine62.TabIndex = 109
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine60.Location = New System.Drawing.Point(1, 671)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine60.TabIndex = 106
        Me.JalnorexLine60.TabStop = False
        '
        'lblTorihikisakiAddress
        '
        appearance120.TextHAlignAsString = "Center"
        appearance120.TextVAlignAsString = "Middle"
        Me.lblTorihikisakiAddress.Appearance = appearance120
        Me.lblTorihikisakiAddress.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTorihikisakiAddress.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorihikisakiAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorihikisakiAddress.Location = New System.Drawing.Point(588, 632)
        Me.lblTorihikisakiAddress.Name = "lblTorihikisakiAddress"
        Me.lblTorihikisakiAddress.Size = New System.Drawing.Size(219, 40)
        Me.lblTorihikisakiAddress.TabIndex = 105
        Me.lblTorihikisakiAddress.Text = "取引先の住所（所在地）"
        '
        'lblShutokuNengappi
        '
        appearance121.TextHAlignAsString = "Center"
        appearance121.TextVAlignAsString = "Middle"
        Me.lblShutokuNengappi.Appearance = appearance121
        Me.lblShutokuNengappi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShutokuNengappi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShutokuNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuNengappi.Location = New System.Drawing.Point(111, 632)
        Me.lblShutokuNengappi.Name = "lblShutokuNengappi"
        Me.lblShutokuNengappi.Size = New System.Drawing.Size(188, 40)
        Me.lblShutokuNengappi.TabIndex = 102
        Me.lblShutokuNengappi.Text = "取得年月日等"
        '
        'lblShisanShurui
        '
        appearance122.TextHAlignAsString = "Center"
        appearance122.TextVAlignAsString = "Middle"
        Me.lblShisanShurui.Appearance = appearance122
        Me.lblShisanShurui.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanShurui.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShisanShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanShurui.Location = New System.Drawing.Point(1, 632)
        Me.lblShisanShurui.Name = "lblShisanShurui"
        Me.lblShisanShurui.Size = New System.Drawing.Size(111, 40)
        Me.lblShisanShurui.TabIndex = 101
        Me.lblShisanShurui.Text = "資産の種類等"
        '
        'lblKazeishireMeisai
        '
        Me.lblKazeishireMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeishireMeisai.Location = New System.Drawing.Point(2, 611)
        Me.lblKazeishireMeisai.Name = "lblKazeishireMeisai"
        Me.lblKazeishireMeisai.Size = New System.Drawing.Size(654, 16)
        Me.lblKazeishireMeisai.TabIndex = 100
        Me.lblKazeishireMeisai.Text = "３　主な課税仕入れ等の明細（取引金額が100万円以上の取引を記載してください。）"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine57.Location = New System.Drawing.Point(321, 528)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(367, 64)
        Me.JalnorexLine57.TabIndex = 99
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(239, 528)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(5, 64)
        Me.JalnorexLine56.TabIndex = 98
        Me.JalnorexLine56.TabStop = False
        '
        'lblKanpuSinkokuRiyu
        '
        Me.lblKanpuSinkokuRiyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuSinkokuRiyu.Location = New System.Drawing.Point(2, 508)
        Me.lblKanpuSinkokuRiyu.Name = "lblKanpuSinkokuRiyu"
        Me.lblKanpuSinkokuRiyu.Size = New System.Drawing.Size(270, 16)
        Me.lblKanpuSinkokuRiyu.TabIndex = 91
        Me.lblKanpuSinkokuRiyu.Text = "２　還付申告となった主な理由"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine26.Location = New System.Drawing.Point(625, 234)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine26.TabIndex = 47
        Me.JalnorexLine26.TabStop = False
        '
        'lblNo5
        '
        appearance409.TextHAlignAsString = "Center"
        appearance409.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = appearance409
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(227, 234)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(31, 40)
        Me.lblNo5.TabIndex = 38
        Me.lblNo5.Text = "⑤"
        '
        'lblShokei
        '
        appearance410.TextHAlignAsString = "Center"
        appearance410.TextVAlignAsString = "Middle"
        Me.lblShokei.Appearance = appearance410
        Me.lblShokei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShokei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokei.JustifyPaddingLeft = 10
        Me.lblShokei.JustifyPaddingRight = 10
        Me.lblShokei.Location = New System.Drawing.Point(31, 234)
        Me.lblShokei.Name = "lblShokei"
        Me.lblShokei.Size = New System.Drawing.Size(201, 40)
        Me.lblShokei.TabIndex = 35
        Me.lblShokei.Text = "小　　　　　計"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine20.Location = New System.Drawing.Point(625, 195)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine20.TabIndex = 32
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBorder
        Me.JalnorexLine19.Location = New System.Drawing.Point(441, 195)
        Me.JalnorexLine19.Name = "JalnorexLine19"
    End Sub

End Class
