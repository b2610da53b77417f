Partial Public Class frmShzShireKojoMeisaiHojin
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart4()

        Dim appearance590 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance591 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance593 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance684 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance594 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance595 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtTorihikisakiShimei5
        '
        Me.txtTorihikisakiShimei5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtShisanShurui5
        '
        Me.txtShisanShurui5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanShurui5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisanShurui5.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.DefaultOff
        Me.txtShisanShurui5.IsScaleChanging = False
        Me.txtShisanShurui5.Location = New System.Drawing.Point(4, 870)
        Me.txtShisanShurui5.MaxLength = 12
        Me.txtShisanShurui5.MaxRow = 2
        Me.txtShisanShurui5.Name = "txtShisanShurui5"
        Me.txtShisanShurui5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtShisanShurui5.Size = New System.Drawing.Size(105, 44)
        Me.txtShisanShurui5.TabIndex = 45
        Me.txtShisanShurui5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtTorihikiKingaku5
        '
        Me.txtTorihikiKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTorihikiKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTorihikiKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku5.Location = New System.Drawing.Point(301, 879)
        Me.txtTorihikiKingaku5.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtTorihikiKingaku5.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtTorihikiKingaku5.Name = "txtTorihikiKingaku5"
        Me.txtTorihikiKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTorihikiKingaku5.Size = New System.Drawing.Size(136, 25)
        Me.txtTorihikiKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku5.TabIndex = 47
        Me.txtTorihikiKingaku5.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine52.Location = New System.Drawing.Point(588, 867)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine52.TabIndex = 1390
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine74.Location = New System.Drawing.Point(439, 867)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine74.TabIndex = 1389
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine75.Location = New System.Drawing.Point(298, 867)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine75.TabIndex = 1388
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine76.Location = New System.Drawing.Point(1, 867)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine76.TabIndex = 1386
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine77.Location = New System.Drawing.Point(111, 867)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine77.TabIndex = 1387
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(2, 445)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(809, 5)
        Me.JalnorexLine36.TabIndex = 1365
        Me.JalnorexLine36.TabStop = False
        '
        'lblShohizeigaku
        '
        appearance590.TextHAlignAsString = "Left"
        appearance590.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = appearance590
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.JustifyPaddingLeft = 10
        Me.lblShohizeigaku.JustifyPaddingRight = 10
        Me.lblShohizeigaku.Location = New System.Drawing.Point(257, 449)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(369, 40)
        Me.lblShohizeigaku.TabIndex = 1364
        Me.lblShohizeigaku.Text = " ⑤＋⑧の金額に対する消費税額"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine35.Location = New System.Drawing.Point(625, 449)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine35.TabIndex = 1363
        Me.JalnorexLine35.TabStop = False
        '
        'lblNo9
        '
        appearance591.TextHAlignAsString = "Center"
        appearance591.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = appearance591
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(227, 449)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(31, 40)
        Me.lblNo9.TabIndex = 1362
        Me.lblNo9.Text = "⑨"
        '
        'lblShiireKojoZeigaku
        '
        appearance592.TextHAlignAsString = "Center"
        appearance592.TextVAlignAsString = "Middle"
        Me.lblShiireKojoZeigaku.Appearance = appearance592
        Me.lblShiireKojoZeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShiireKojoZeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShiireKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiireKojoZeigaku.JustifyFull = True
        Me.lblShiireKojoZeigaku.JustifyPaddingLeft = 10
        Me.lblShiireKojoZeigaku.JustifyPaddingRight = 10
        Me.lblShiireKojoZeigaku.Location = New System.Drawing.Point(1, 449)
        Me.lblShiireKojoZeigaku.Name = "lblShiireKojoZeigaku"
        Me.lblShiireKojoZeigaku.Size = New System.Drawing.Size(227, 40)
        Me.lblShiireKojoZeigaku.TabIndex = 1361
        Me.lblShiireKojoZeigaku.Text = "仕入控除税額"
        '
        'txtShiireKojo8TorihikiKingaku
        '
        Me.txtShiireKojo8TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo8TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo8TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShiireKojo8TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo8TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo8TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo8TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo8TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo8TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo8TorihikiKingaku.Location = New System.Drawing.Point(635, 413)
        Me.txtShiireKojo8TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo8TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo8TorihikiKingaku.Name = "txtShiireKojo8TorihikiKingaku"
        Me.txtShiireKojo8TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo8TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo8TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo8TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo8TorihikiKingaku.TabIndex = 19
        Me.txtShiireKojo8TorihikiKingaku.TabStop = False
        Me.txtShiireKojo8TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo8TorihikiKingaku.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine32.Location = New System.Drawing.Point(625, 406)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine32.TabIndex = 1357
        Me.JalnorexLine32.TabStop = False
        '
        'lblNo8
        '
        appearance593.TextHAlignAsString = "Center"
        appearance593.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = appearance593
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(227, 406)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(31, 40)
        Me.lblNo8.TabIndex = 1356
        Me.lblNo8.Text = "⑧"
        '
        'lblKei
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKei.Appearance = appearance4
        Me.lblKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei.JustifyPaddingLeft = 10
        Me.lblKei.JustifyPaddingRight = 10
        Me.lblKei.Location = New System.Drawing.Point(31, 406)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(201, 40)
        Me.lblKei.TabIndex = 1355
        Me.lblKei.Text = "計"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine33.Location = New System.Drawing.Point(248, 408)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(376, 37)
        Me.JalnorexLine33.TabIndex = 1358
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine34.Location = New System.Drawing.Point(257, 406)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(375, 40)
        Me.JalnorexLine34.TabIndex = 1354
        Me.JalnorexLine34.TabStop = False
        '
        'txtShiireKojo7TorihikiKingaku
        '
        Me.txtShiireKojo7TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo7TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo7TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShiireKojo7TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo7TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo7TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo7TorihikiKingaku.Location = New System.Drawing.Point(635, 375)
        Me.txtShiireKojo7TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo7TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo7TorihikiKingaku.Name = "txtShiireKojo7TorihikiKingaku"
        Me.txtShiireKojo7TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo7TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo7TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo7TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7TorihikiKingaku.TabIndex = 18
        Me.txtShiireKojo7TorihikiKingaku.TabStop = False
        Me.txtShiireKojo7TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo7TorihikiKingaku.Value = Nothing
        '
        'txtShiireKojo6TorihikiKingaku
        '
        Me.txtShiireKojo6TorihikiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo6TorihikiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo6TorihikiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShiireKojo6TorihikiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo6TorihikiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6TorihikiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6TorihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo6TorihikiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6TorihikiKingaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo6TorihikiKingaku.Location = New System.Drawing.Point(635, 336)
        Me.txtShiireKojo6TorihikiKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo6TorihikiKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo6TorihikiKingaku.Name = "txtShiireKojo6TorihikiKingaku"
        Me.txtShiireKojo6TorihikiKingaku.ReadOnly = True
        Me.txtShiireKojo6TorihikiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo6TorihikiKingaku.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo6TorihikiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AttachRight, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6TorihikiKingaku.TabIndex = 15
        Me.txtShiireKojo6TorihikiKingaku.TabStop = False
        Me.txtShiireKojo6TorihikiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo6TorihikiKingaku.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine22.Location = New System.Drawing.Point(625, 367)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine22.TabIndex = 1351
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine23.Location = New System.Drawing.Point(441, 367)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine23.TabIndex = 1350
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine27.Location = New System.Drawing.Point(257, 367)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine27.TabIndex = 1349
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine28.Location = New System.Drawing.Point(625, 328)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine28.TabIndex = 1348
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine29.Location = New System.Drawing.Point(441, 328)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(185, 40)
        Me.JalnorexLine29.TabIndex = 1347
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine30.Location = New System.Drawing.Point(257, 328)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(185, 42)
        Me.JalnorexLine30.TabIndex = 1346
        Me.JalnorexLine30.TabStop = False
        '
        'lblNo7
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = appearance5
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(227, 367)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(31, 40)
        Me.lblNo7.TabIndex = 1345
        Me.lblNo7.Text = "⑦"
        '
        'lblNo6
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = appearance6
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(227, 328)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(31, 40)
        Me.lblNo6.TabIndex = 1344
        Me.lblNo6.Text = "⑥"
        '
        'lblKurinobeShisan
        '
        appearance684.TextHAlignAsString = "Center"
        appearance684.TextVAlignAsString = "Middle"
        Me.lblKurinobeShisan.Appearance = appearance684
        Me.lblKurinobeShisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurinobeShisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKurinobeShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurinobeShisan.JustifyFull = True
        Me.lblKurinobeShisan.JustifyPaddingLeft = 10
        Me.lblKurinobeShisan.JustifyPaddingRight = 10
        Me.lblKurinobeShisan.Location = New System.Drawing.Point(31, 367)
        Me.lblKurinobeShisan.Name = "lblKurinobeShisan"
        Me.lblKurinobeShisan.Size = New System.Drawing.Size(197, 40)
        Me.lblKurinobeShisan.TabIndex = 1342
        Me.lblKurinobeShisan.Text = "繰延資産"
        '
        'lblShisanKamoku
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblShisanKamoku.Appearance = appearance7
        Me.lblShisanKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShisanKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanKamoku.Location = New System.Drawing.Point(1, 328)
        Me.lblShisanKamoku.Name = "lblShisanKamoku"
        Me.lblShisanKamoku.Size = New System.Drawing.Size(32, 118)
        Me.lblShisanKamoku.TabIndex = 1335
        Me.lblShisanKamoku.Text = "資産科目"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(1, 272)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(809, 5)
        Me.JalnorexLine21.TabIndex = 70
        Me.JalnorexLine21.TabStop = False
        '
        'lblKojoTorihikiKingaku2
        '
        Me.lblKojoTorihikiKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTorihikiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTorihikiKingaku2.JustifyFull = True
        Me.lblKojoTorihikiKingaku2.Location = New System.Drawing.Point(634, 312)
        Me.lblKojoTorihikiKingaku2.Name = "lblKojoTorihikiKingaku2"
        Me.lblKojoTorihikiKingaku2.Size = New System.Drawing.Size(168, 16)
        Me.lblKojoTorihikiKingaku2.TabIndex = 1333
        Me.lblKojoTorihikiKingaku2.Text = "控除対象取引金額"
        '
        'lblKojoTaishogaiKingaku2
        '
        Me.lblKojoTaishogaiKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishogaiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishogaiKingaku2.JustifyFull = True
        Me.lblKojoTaishogaiKingaku2.Location = New System.Drawing.Point(449, 311)
        Me.lblKojoTaishogaiKingaku2.Name = "lblKojoTaishogaiKingaku2"
        Me.lblKojoTaishogaiKingaku2.Size = New System.Drawing.Size(168, 16)
        Me.lblKojoTaishogaiKingaku2.TabIndex = 1332
        Me.lblKojoTaishogaiKingaku2.Text = "控除対象外金額"
        '
        'lblHidarinouchi2
        '
        Me.lblHidarinouchi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHidarinouchi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHidarinouchi2.Location = New System.Drawing.Point(466, 279)
        Me.lblHidarinouchi2.Name = "lblHidarinouchi2"
        Me.lblHidarinouchi2.Size = New System.Drawing.Size(72, 16)
        Me.lblHidarinouchi2.TabIndex = 1331
        Me.lblHidarinouchi2.Text = "左のうち"
        '
        'lblShisanShutokukagaku
        '
        Me.lblShisanShutokukagaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanShutokukagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanShutokukagaku.JustifyFull = True
        Me.lblShisanShutokukagaku.Location = New System.Drawing.Point(278, 295)
        Me.lblShisanShutokukagaku.Name = "lblShisanShutokukagaku"
        Me.lblShisanShutokukagaku.Size = New System.Drawing.Size(149, 14)
        Me.lblShisanShutokukagaku.TabIndex = 1330
        Me.lblShisanShutokukagaku.Text = "資産の取得価額"
        '
        'lblZeikomiZeinuki2
        '
        appearance8.TextHAlignAsString = "Center"
        Me.lblZeikomiZeinuki2.Appearance = appearance8
        Me.lblZeikomiZeinuki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeikomiZeinuki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeikomiZeinuki2.Location = New System.Drawing.Point(264, 311)
        Me.lblZeikomiZeinuki2.Name = "lblZeikomiZeinuki2"
        Me.lblZeikomiZeinuki2.Size = New System.Drawing.Size(171, 14)
        Me.lblZeikomiZeinuki2.TabIndex = 1329
        '
        'lblMaruRo4
        '
        Me.lblMaruRo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo4.IsEllipse = True
        Me.lblMaruRo4.Location = New System.Drawing.Point(683, 279)
        Me.lblMaruRo4.Name = "lblMaruRo4"
        Me.lblMaruRo4.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruRo4.TabIndex = 1328
        Me.lblMaruRo4.TabStop = False
        Me.lblMaruRo4.Text = "ロ"
        Me.lblMaruRo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaruI4
        '
        Me.lblMaruI4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI4.IsEllipse = True
        Me.lblMaruI4.Location = New System.Drawing.Point(651, 279)
        Me.lblMaruI4.Name = "lblMaruI4"
        Me.lblMaruI4.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruI4.TabIndex = 1327
        Me.lblMaruI4.TabStop = False
        Me.lblMaruI4.Text = "イ"
        Me.lblMaruI4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKakko2
        '
        Me.lblKakko2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakko2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko2.Location = New System.Drawing.Point(635, 279)
        Me.lblKakko2.Name = "lblKakko2"
        Me.lblKakko2.Size = New System.Drawing.Size(80, 16)
        Me.lblKakko2.TabIndex = 1326
        Me.lblKakko2.Text = "（　　　-　　　）"
        '
        'lblMaruRo3
        '
        Me.lblMaruRo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo3.IsEllipse = True
        Me.lblMaruRo3.Location = New System.Drawing.Point(451, 279)
        Me.lblMaruRo3.Name = "lblMaruRo3"
        Me.lblMaruRo3.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruRo3.TabIndex = 1325
        Me.lblMaruRo3.TabStop = False
        Me.lblMaruRo3.Text = "ロ"
        Me.lblMaruRo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaruI3
        '
        Me.lblMaruI3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI3.IsEllipse = True
        Me.lblMaruI3.Location = New System.Drawing.Point(271, 279)
        Me.lblMaruI3.Name = "lblMaruI3"
        Me.lblMaruI3.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruI3.TabIndex = 1324
        Me.lblMaruI3.TabStop = False
        Me.lblMaruI3.Text = "イ"
        Me.lblMaruI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLabel13
        '
        appearance594.TextHAlignAsString = "Center"
        appearance594.TextVAlignAsString = "Bottom"
        Me.JalnorexLabel13.Appearance = appearance594
        Me.JalnorexLabel13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel13.Location = New System.Drawing.Point(625, 275)
        Me.JalnorexLabel13.Name = "JalnorexLabel13"
        Me.JalnorexLabel13.Size = New System.Drawing.Size(185, 54)
        Me.JalnorexLabel13.TabIndex = 1323
        '
        'JalnorexLabel14
        '
        appearance595.TextHAlignAsString = "Center"
        appearance595.TextVAlignAsString = "Bottom"
        Me.JalnorexLabel14.Appearance = appearance595
        Me.JalnorexLabel14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel14.Location = New System.Drawing.Point(441, 275)

    End Sub
End Class
