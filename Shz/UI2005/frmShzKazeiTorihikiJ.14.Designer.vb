Partial Public Class frmShzKazeiTorihikiJ

    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase
#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtUriageGenkaShoKeiA
        '
        Dim ShortcutCollection7 As New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageGenkaShoKeiA.Shortcuts = ShortcutCollection7
        Me.txtUriageGenkaShoKeiA.Size = New System.Drawing.Size(160, 21)
        Me.txtUriageGenkaShoKeiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageGenkaShoKeiA.TabIndex = 903
        Me.txtUriageGenkaShoKeiA.TabStop = False
        Me.txtUriageGenkaShoKeiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtUriageGenkaShoKeiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtUriageGenkaShoKeiA.Value = Nothing
        '
        'txtSiireKingakuB
        '
        Me.txtSiireKingakuB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSiireKingakuB.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSiireKingakuB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiireKingakuB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSiireKingakuB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiireKingakuB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiireKingakuB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSiireKingakuB.Location = New System.Drawing.Point(382, 63)
        Me.txtSiireKingakuB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSiireKingakuB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSiireKingakuB.Name = "txtSiireKingakuB"
        Dim ShortcutCollection As GrapeCity.Win.Input.ShortcutCollection = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSiireKingakuB.Shortcuts = ShortcutCollection
        Me.txtSiireKingakuB.Size = New System.Drawing.Size(160, 21)
        Me.txtSiireKingakuB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSiireKingakuB.TabIndex = 5
        Me.txtSiireKingakuB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSiireKingakuB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSiireKingakuB.Value = Nothing
        '
        'txtSiireKingakuA
        '
        Me.txtSiireKingakuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSiireKingakuA.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSiireKingakuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiireKingakuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSiireKingakuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiireKingakuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiireKingakuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSiireKingakuA.Location = New System.Drawing.Point(219, 63)
        Me.txtSiireKingakuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSiireKingakuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSiireKingakuA.Name = "txtSiireKingakuA"
        Dim ShortcutCollection1 As GrapeCity.Win.Input.ShortcutCollection = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSiireKingakuA.Shortcuts = ShortcutCollection1
        Me.txtSiireKingakuA.Size = New System.Drawing.Size(160, 21)
        Me.txtSiireKingakuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSiireKingakuA.TabIndex = 4
        Me.txtSiireKingakuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSiireKingakuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSiireKingakuA.Value = Nothing
        '
        'txtSiireKingakuC
        '
        Me.txtSiireKingakuC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSiireKingakuC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSiireKingakuC.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtSiireKingakuC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSiireKingakuC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiireKingakuC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSiireKingakuC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiireKingakuC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSiireKingakuC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSiireKingakuC.Location = New System.Drawing.Point(545, 63)
        Me.txtSiireKingakuC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSiireKingakuC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSiireKingakuC.Name = "txtSiireKingakuC"
        Me.txtSiireKingakuC.ReadOnly = True
        Dim ShortcutCollection2 As GrapeCity.Win.Input.ShortcutCollection = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSiireKingakuC.Shortcuts = ShortcutCollection2
        Me.txtSiireKingakuC.Size = New System.Drawing.Size(160, 21)
        Me.txtSiireKingakuC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSiireKingakuC.TabIndex = 899
        Me.txtSiireKingakuC.TabStop = False
        Me.txtSiireKingakuC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSiireKingakuC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSiireKingakuC.Value = Nothing
        '
        'txtKishuTanaA
        '
        Me.txtKishuTanaA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKishuTanaA.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtKishuTanaA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKishuTanaA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKishuTanaA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKishuTanaA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKishuTanaA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKishuTanaA.Location = New System.Drawing.Point(219, 39)
        Me.txtKishuTanaA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKishuTanaA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKishuTanaA.Name = "txtKishuTanaA"
        Dim ShortcutCollection3 As GrapeCity.Win.Input.ShortcutCollection = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKishuTanaA.Shortcuts = ShortcutCollection3
        Me.txtKishuTanaA.Size = New System.Drawing.Size(160, 21)
        Me.txtKishuTanaA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKishuTanaA.TabIndex = 3
        Me.txtKishuTanaA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKishuTanaA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKishuTanaA.Value = Nothing
        '
        'txtUriageKingakuC
        '
        Me.txtUriageKingakuC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageKingakuC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKingakuC.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtUriageKingakuC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageKingakuC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageKingakuC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingakuC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKingakuC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageKingakuC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUriageKingakuC.Location = New System.Drawing.Point(545, 15)
        Me.txtUriageKingakuC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtUriageKingakuC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtUriageKingakuC.Name = "txtUriageKingakuC"
        Me.txtUriageKingakuC.ReadOnly = True
        Dim ShortcutCollection4 As GrapeCity.Win.Input.ShortcutCollection = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageKingakuC.Shortcuts = ShortcutCollection4
        Me.txtUriageKingakuC.Size = New System.Drawing.Size(160, 21)
        Me.txtUriageKingakuC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingakuC.TabIndex = 897
        Me.txtUriageKingakuC.TabStop = False
        Me.txtUriageKingakuC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtUriageKingakuC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtUriageKingakuC.Value = Nothing
        '
        'txtUriageKingakuB
        '
        Me.txtUriageKingakuB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKingakuB.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtUriageKingakuB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageKingakuB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingakuB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKingakuB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageKingakuB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUriageKingakuB.Location = New System.Drawing.Point(382, 15)
        Me.txtUriageKingakuB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtUriageKingakuB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtUriageKingakuB.Name = "txtUriageKingakuB"
        Dim ShortcutCollection5 As GrapeCity.Win.Input.ShortcutCollection = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageKingakuB.Shortcuts = ShortcutCollection5
        Me.txtUriageKingakuB.Size = New System.Drawing.Size(160, 21)
        Me.txtUriageKingakuB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingakuB.TabIndex = 2
        Me.txtUriageKingakuB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtUriageKingakuB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtUriageKingakuB.Value = Nothing
        '
        'txtUriageKingakuA
        '
        Me.txtUriageKingakuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKingakuA.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtUriageKingakuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageKingakuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingakuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKingakuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageKingakuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUriageKingakuA.Location = New System.Drawing.Point(219, 15)
        Me.txtUriageKingakuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtUriageKingakuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtUriageKingakuA.Name = "txtUriageKingakuA"
        Dim ShortcutCollection6 As GrapeCity.Win.Input.ShortcutCollection = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriageKingakuA.Shortcuts = ShortcutCollection6
        Me.txtUriageKingakuA.Size = New System.Drawing.Size(160, 21)
        Me.txtUriageKingakuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingakuA.TabIndex = 1
        Me.txtUriageKingakuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtUriageKingakuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtUriageKingakuA.Value = Nothing
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine29.Location = New System.Drawing.Point(543, 157)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine29.TabIndex = 893
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine25.Location = New System.Drawing.Point(380, 157)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine25.TabIndex = 891
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine23.Location = New System.Drawing.Point(217, 157)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine23.TabIndex = 889
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine20.Location = New System.Drawing.Point(543, 133)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine20.TabIndex = 888
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine18.Location = New System.Drawing.Point(380, 133)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine18.TabIndex = 886
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine16.Location = New System.Drawing.Point(217, 133)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine16.TabIndex = 884
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine17.Location = New System.Drawing.Point(217, 109)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine17.TabIndex = 883
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine12.Location = New System.Drawing.Point(380, 109)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine12.TabIndex = 880
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine13.Location = New System.Drawing.Point(380, 85)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine13.TabIndex = 879
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine11.Location = New System.Drawing.Point(217, 85)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine11.TabIndex = 877
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine7.Location = New System.Drawing.Point(543, 61)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine7.TabIndex = 875
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine4.Location = New System.Drawing.Point(380, 61)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine4.TabIndex = 874
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine5.Location = New System.Drawing.Point(380, 37)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine5.TabIndex = 873
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine3.Location = New System.Drawing.Point(217, 61)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine3.TabIndex = 872
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine1.Location = New System.Drawing.Point(217, 37)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine1.TabIndex = 871
        Me.JalnorexLine1.TabStop = False
        '
        'lblEnC
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblEnC.Appearance = Appearance1
        Me.lblEnC.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnC.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnC.Location = New System.Drawing.Point(543, -2)
        Me.lblEnC.Name = "lblEnC"
        Me.lblEnC.Size = New System.Drawing.Size(164, 40)
        Me.lblEnC.TabIndex = 862
        Me.lblEnC.Text = "円"
        '
        'lblEnB
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblEnB.Appearance = Appearance2
        Me.lblEnB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnB.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnB.Location = New System.Drawing.Point(380, -2)
        Me.lblEnB.Name = "lblEnB"
        Me.lblEnB.Size = New System.Drawing.Size(164, 40)
        Me.lblEnB.TabIndex = 861
        Me.lblEnB.Text = "円"
        '
        'lblEnA
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblEnA.Appearance = Appearance3
        Me.lblEnA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnA.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnA.Location = New System.Drawing.Point(217, -2)
        Me.lblEnA.Name = "lblEnA"
        Me.lblEnA.Size = New System.Drawing.Size(164, 40)
        Me.lblEnA.TabIndex = 860
        Me.lblEnA.Text = "円"
        '
        'RowNumberLabel7
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.RowNumberLabel7.Appearance = Appearance4
        Me.RowNumberLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel7.Location = New System.Drawing.Point(184, 157)
        Me.RowNumberLabel7.Name = "lblNo7"
        Me.RowNumberLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel7.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel7.TabIndex = 857
        Me.RowNumberLabel7.Text = "⑦"
        '
        'RowNumberLabel6
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.RowNumberLabel6.Appearance = Appearance5
        Me.RowNumberLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel6.Location = New System.Drawing.Point(184, 133)
        Me.RowNumberLabel6.Name = "lblNo6"
        Me.RowNumberLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel6.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel6.TabIndex = 856
        Me.RowNumberLabel6.Text = "⑥"
        '
        'RowNumberLabel5
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.RowNumberLabel5.Appearance = Appearance6
        Me.RowNumberLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel5.Location = New System.Drawing.Point(184, 109)
        Me.RowNumberLabel5.Name = "lblNo5"
        Me.RowNumberLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel5.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel5.TabIndex = 855
        Me.RowNumberLabel5.Text = "⑤"
        '
        'RowNumberLabel4
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.RowNumberLabel4.Appearance = Appearance7
        Me.RowNumberLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel4.Location = New System.Drawing.Point(184, 85)
        Me.RowNumberLabel4.Name = "lblNo4"
        Me.RowNumberLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel4.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel4.TabIndex = 853
        Me.RowNumberLabel4.Text = "④"
        '
        'RowNumberLabel3
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.RowNumberLabel3.Appearance = Appearance8
        Me.RowNumberLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel3.Location = New System.Drawing.Point(184, 61)
        Me.RowNumberLabel3.Name = "lblNo3"
        Me.RowNumberLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel3.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel3.TabIndex = 852
        Me.RowNumberLabel3.Text = "③"
        '
        'RowNumberLabel2
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.RowNumberLabel2.Appearance = Appearance9
        Me.RowNumberLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel2.Location = New System.Drawing.Point(184, 37)
        Me.RowNumberLabel2.Name = "lblNo2"
        Me.RowNumberLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel2.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel2.TabIndex = 851
        Me.RowNumberLabel2.Text = "②"
        '
    End Sub

#End Region

End Class
