Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    '顧客用に追加------------------------------------
    'コントロールの定義をコントロール作成順とほぼ逆に行う。
    '-------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim controlLocation As System.Drawing.Point
        Dim controlSize As System.Drawing.Size
        Dim shortcutKeys() As System.String
        Dim shortcutActions() As GrapeCity.Win.Input.KeyActions
        Dim decimalBits As System.Int32()
        Dim decimalValue As System.Decimal
        '
        'txt3shuWariai
        '
        Me.txt3shuWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt3shuWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3shuWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        controlLocation = New System.Drawing.Point(277, 227)
        Me.txt3shuWariai.Location = controlLocation
        decimalBits = New System.Int32() {9999, 0, 0, 65536}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt3shuWariai.MaxValue = decimalValue
        decimalBits = New System.Int32() {9999, 0, 0, -2147418112}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt3shuWariai.MinValue = decimalValue
        Me.txt3shuWariai.Name = "txt3shuWariai"
        Me.txt3shuWariai.ReadOnly = True
        shortcutKeys = New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txt3shuWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(56, 21)
        Me.txt3shuWariai.Size = controlSize
        Me.txt3shuWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuWariai.TabIndex = 18
        Me.txt3shuWariai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt3shuWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txt3shuWariai.Value = Nothing

        '
        'lblBango33
        '
        appearance23.BorderColor = System.Drawing.Color.Black
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblBango33.Appearance = appearance23
        Me.lblBango33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango33.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(349, 225)
        Me.lblBango33.Location = controlLocation
        Me.lblBango33.Name = "lblBango33"
        Me.lblBango33.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(25, 25)
        Me.lblBango33.Size = controlSize
        Me.lblBango33.TabIndex = 1314
        Me.lblBango33.Text = "38"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineV
        controlLocation = New System.Drawing.Point(259, 225)
        Me.JalnorexLine29.Location = controlLocation
        Me.JalnorexLine29.Name = "JalnorexLine29"
        controlSize = New System.Drawing.Size(91, 25)
        Me.JalnorexLine29.Size = controlSize
        Me.JalnorexLine29.TabIndex = 1313
        Me.JalnorexLine29.TabStop = False

        '
        'txt3shuUriage
        '
        decimalBits = New System.Int32() {0, 0, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt3shuUriage.CalculateValue = decimalValue
        Me.txt3shuUriage.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txt3shuUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3shuUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3shuUriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        controlLocation = New System.Drawing.Point(98, 227)
        Me.txt3shuUriage.Location = controlLocation
        decimalBits = New System.Int32() {276447231, 23283, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt3shuUriage.MaxValue = decimalValue
        decimalBits = New System.Int32() {1316134911, 2328, 0, -2147483648}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt3shuUriage.MinValue = decimalValue
        Me.txt3shuUriage.Name = "txt3shuUriage"
        shortcutKeys = New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txt3shuUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(160, 21)
        Me.txt3shuUriage.Size = controlSize
        Me.txt3shuUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuUriage.TabIndex = 12
        Me.txt3shuUriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt3shuUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txt3shuUriage.Value = Nothing

        '
        'JalnorexLabel28
        '
        appearance24.BorderColor = System.Drawing.Color.Black
        appearance24.TextHAlignAsString = "Right"
        appearance24.TextVAlignAsString = "Top"
        Me.JalnorexLabel28.Appearance = appearance24
        Me.JalnorexLabel28.BackColorInternal = System.Drawing.Color.LightGray
        Me.JalnorexLabel28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel28.JustifyPaddingLeft = 10
        Me.JalnorexLabel28.JustifyPaddingRight = 10
        controlLocation = New System.Drawing.Point(96, 225)
        Me.JalnorexLabel28.Location = controlLocation
        Me.JalnorexLabel28.Name = "JalnorexLabel28"
        controlSize = New System.Drawing.Size(164, 25)
        Me.JalnorexLabel28.Size = controlSize
        Me.JalnorexLabel28.TabIndex = 1311
        '
        'lbl3shu
        '
        appearance48.BorderColor = System.Drawing.Color.Black
        appearance48.TextHAlignAsString = "Center"
        appearance48.TextVAlignAsString = "Middle"
        Me.lbl3shu.Appearance = appearance48
        Me.lbl3shu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl3shu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl3shu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(51, 225)
        Me.lbl3shu.Location = controlLocation
        Me.lbl3shu.Name = "lbl3shu"
        Me.lbl3shu.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(46, 25)
        Me.lbl3shu.Size = controlSize
        Me.lbl3shu.TabIndex = 1310
        Me.lbl3shu.Text = "第3種"
        '
        'txt2shuWariai
        '
        Me.txt2shuWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        decimalBits = New System.Int32() {0, 0, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt2shuWariai.CalculateValue = decimalValue
        Me.txt2shuWariai.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txt2shuWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt2shuWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2shuWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        controlLocation = New System.Drawing.Point(277, 203)
        Me.txt2shuWariai.Location = controlLocation
        decimalBits = New System.Int32() {9999, 0, 0, 65536}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt2shuWariai.MaxValue = decimalValue
        decimalBits = New System.Int32() {9999, 0, 0, -2147418112}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt2shuWariai.MinValue = decimalValue
        Me.txt2shuWariai.Name = "txt2shuWariai"
        Me.txt2shuWariai.ReadOnly = True
        shortcutKeys = New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txt2shuWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(56, 21)
        Me.txt2shuWariai.Size = controlSize
        Me.txt2shuWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuWariai.TabIndex = 17
        Me.txt2shuWariai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt2shuWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txt2shuWariai.Value = Nothing


        '
        'lblBango32
        '
        appearance25.BorderColor = System.Drawing.Color.Black
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblBango32.Appearance = appearance25
        Me.lblBango32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango32.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(349, 201)
        Me.lblBango32.Location = controlLocation
        Me.lblBango32.Name = "lblBango32"
        Me.lblBango32.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(25, 25)
        Me.lblBango32.Size = controlSize
        Me.lblBango32.TabIndex = 1308
        Me.lblBango32.Text = "37"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineV
        controlLocation = New System.Drawing.Point(259, 201)
        Me.JalnorexLine28.Location = controlLocation
        Me.JalnorexLine28.Name = "JalnorexLine28"
        controlSize = New System.Drawing.Size(91, 25)
        Me.JalnorexLine28.Size = controlSize
        Me.JalnorexLine28.TabIndex = 1307
        Me.JalnorexLine28.TabStop = False

        '
        'txt2shuUriage
        '
        decimalBits = New System.Int32() {0, 0, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt2shuUriage.CalculateValue = decimalValue
        Me.txt2shuUriage.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txt2shuUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2shuUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2shuUriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        controlLocation = New System.Drawing.Point(98, 203)
        Me.txt2shuUriage.Location = controlLocation
        decimalBits = New System.Int32() {276447231, 23283, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt2shuUriage.MaxValue = decimalValue
        decimalBits = New System.Int32() {1316134911, 2328, 0, -2147483648}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt2shuUriage.MinValue = decimalValue
        Me.txt2shuUriage.Name = "txt2shuUriage"
        shortcutKeys = New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txt2shuUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(160, 21)
        Me.txt2shuUriage.Size = controlSize
        Me.txt2shuUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuUriage.TabIndex = 11
        Me.txt2shuUriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt2shuUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txt2shuUriage.Value = Nothing


        '
        'JalnorexLabel23
        '
        appearance26.BorderColor = System.Drawing.Color.Black
        appearance26.TextHAlignAsString = "Right"
        appearance26.TextVAlignAsString = "Top"
        Me.JalnorexLabel23.Appearance = appearance26
        Me.JalnorexLabel23.BackColorInternal = System.Drawing.Color.LightGray
        Me.JalnorexLabel23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel23.JustifyPaddingLeft = 10
        Me.JalnorexLabel23.JustifyPaddingRight = 10
        controlLocation = New System.Drawing.Point(96, 201)
        Me.JalnorexLabel23.Location = controlLocation
        Me.JalnorexLabel23.Name = "JalnorexLabel23"
        controlSize = New System.Drawing.Size(164, 25)
        Me.JalnorexLabel23.Size = controlSize
        Me.JalnorexLabel23.TabIndex = 1305
        '
        'lbl2shu
        '
        appearance27.BorderColor = System.Drawing.Color.Black
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lbl2shu.Appearance = appearance27
        Me.lbl2shu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl2shu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl2shu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(51, 201)
        Me.lbl2shu.Location = controlLocation
        Me.lbl2shu.Name = "lbl2shu"
        Me.lbl2shu.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(46, 25)
        Me.lbl2shu.Size = controlSize
        Me.lbl2shu.TabIndex = 1304
        Me.lbl2shu.Text = "第2種"
        '
        'txt1shuWariai
        '
        Me.txt1shuWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        decimalBits = New System.Int32() {0, 0, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt1shuWariai.CalculateValue = decimalValue
        Me.txt1shuWariai.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txt1shuWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt1shuWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1shuWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        controlLocation = New System.Drawing.Point(277, 179)
        Me.txt1shuWariai.Location = controlLocation
        decimalBits = New System.Int32() {9999, 0, 0, 65536}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt1shuWariai.MaxValue = decimalValue
        decimalBits = New System.Int32() {9999, 0, 0, -2147418112}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt1shuWariai.MinValue = decimalValue
        Me.txt1shuWariai.Name = "txt1shuWariai"
        Me.txt1shuWariai.ReadOnly = True
        shortcutKeys = New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txt1shuWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(56, 21)
        Me.txt1shuWariai.Size = controlSize
        Me.txt1shuWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuWariai.TabIndex = 16
        Me.txt1shuWariai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt1shuWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txt1shuWariai.Value = Nothing


        '
        'lblBango31
        '
        appearance28.BorderColor = System.Drawing.Color.Black
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblBango31.Appearance = appearance28
        Me.lblBango31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(349, 177)
        Me.lblBango31.Location = controlLocation
        Me.lblBango31.Name = "lblBango31"
        Me.lblBango31.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(25, 25)
        Me.lblBango31.Size = controlSize
        Me.lblBango31.TabIndex = 1302
        Me.lblBango31.Text = "36"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineV
        controlLocation = New System.Drawing.Point(259, 177)
        Me.JalnorexLine27.Location = controlLocation
        Me.JalnorexLine27.Name = "JalnorexLine27"
        controlSize = New System.Drawing.Size(91, 25)
        Me.JalnorexLine27.Size = controlSize
        Me.JalnorexLine27.TabIndex = 1301
        Me.JalnorexLine27.TabStop = False

        '
        'txt1shuUriage
        '
        decimalBits = New System.Int32() {0, 0, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt1shuUriage.CalculateValue = decimalValue
        Me.txt1shuUriage.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txt1shuUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt1shuUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1shuUriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        controlLocation = New System.Drawing.Point(98, 179)
        Me.txt1shuUriage.Location = controlLocation
        decimalBits = New System.Int32() {276447231, 23283, 0, 0}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt1shuUriage.MaxValue = decimalValue
        decimalBits = New System.Int32() {1316134911, 2328, 0, -2147483648}
        decimalValue = New System.Decimal(decimalBits)
        Me.txt1shuUriage.MinValue = decimalValue
        Me.txt1shuUriage.Name = "txt1shuUriage"
        shortcutKeys = New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txt1shuUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(160, 21)
        Me.txt1shuUriage.Size = controlSize
        Me.txt1shuUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuUriage.TabIndex = 10
        Me.txt1shuUriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txt1shuUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txt1shuUriage.Value = Nothing


        '
        'JalnorexLabel20
        '
        appearance29.BorderColor = System.Drawing.Color.Black
        appearance29.TextHAlignAsString = "Right"
        appearance29.TextVAlignAsString = "Top"
        Me.JalnorexLabel20.Appearance = appearance29
        Me.JalnorexLabel20.BackColorInternal = System.Drawing.Color.LightGray
        Me.JalnorexLabel20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel20.JustifyPaddingLeft = 10
        Me.JalnorexLabel20.JustifyPaddingRight = 10
        controlLocation = New System.Drawing.Point(96, 177)
        Me.JalnorexLabel20.Location = controlLocation
        Me.JalnorexLabel20.Name = "JalnorexLabel20"
        controlSize = New System.Drawing.Size(164, 25)
        Me.JalnorexLabel20.Size = controlSize
        Me.JalnorexLabel20.TabIndex = 1299
        '
        'lbl1shu
        '
        appearance32.BorderColor = System.Drawing.Color.Black
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lbl1shu.Appearance = appearance32
        Me.lbl1shu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl1shu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl1shu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(51, 177)
        Me.lbl1shu.Location = controlLocation
        Me.lbl1shu.Name = "lbl1shu"
        Me.lbl1shu.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(46, 25)
        Me.lbl1shu.Size = controlSize
        Me.lbl1shu.TabIndex = 1298
        Me.lbl1shu.Text = "第1種"
        '
        'lblUriageWariai
        '
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Bottom"
        Me.lblUriageWariai.Appearance = appearance33
        Me.lblUriageWariai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriageWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageWariai.JustifyFull = True
        controlLocation = New System.Drawing.Point(266, 155)
        Me.lblUriageWariai.Location = controlLocation
        Me.lblUriageWariai.Name = "lblUriageWariai"
        controlSize = New System.Drawing.Size(64, 16)
        Me.lblUriageWariai.Size = controlSize
        Me.lblUriageWariai.TabIndex = 1297
        Me.lblUriageWariai.Text = "売上割合"
        '
        'JalnorexLabel13
        '
        appearance49.BorderColor = System.Drawing.Color.Black
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.JalnorexLabel13.Appearance = appearance49
        Me.JalnorexLabel13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(349, 148)
        Me.JalnorexLabel13.Location = controlLocation
        Me.JalnorexLabel13.Name = "JalnorexLabel13"
        Me.JalnorexLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(25, 30)
        Me.JalnorexLabel13.Size = controlSize
        Me.JalnorexLabel13.TabIndex = 1296
        '
        'lblTani
        '
        appearance34.BorderColor = System.Drawing.Color.Black
        appearance34.TextHAlignAsString = "Right"
        appearance34.TextVAlignAsString = "Bottom"
        Me.lblTani.Appearance = appearance34
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(259, 148)
        Me.lblTani.Location = controlLocation
        Me.lblTani.Name = "lblTani"
        Me.lblTani.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(91, 30)
        Me.lblTani.Size = controlSize
        Me.lblTani.TabIndex = 1295
        Me.lblTani.Text = "％"
        '
        'lblKazeiUriagedaka
        '
        appearance35.BorderColor = System.Drawing.Color.Black
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblKazeiUriagedaka.Appearance = appearance35
        Me.lblKazeiUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagedaka.JustifyPaddingLeft = 10
        Me.lblKazeiUriagedaka.JustifyPaddingRight = 10
        controlLocation = New System.Drawing.Point(96, 148)
        Me.lblKazeiUriagedaka.Location = controlLocation
        Me.lblKazeiUriagedaka.Name = "lblKazeiUriagedaka"
        controlSize = New System.Drawing.Size(164, 30)
        Me.lblKazeiUriagedaka.Size = controlSize
        Me.lblKazeiUriagedaka.TabIndex = 1294
        Me.lblKazeiUriagedaka.Text = "課　税　売　上　高 　(免税売上高を除く)"
        '
        'lblKbn
        '
        appearance36.BorderColor = System.Drawing.Color.Black
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = appearance36
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(51, 148)
        Me.lblKbn.Location = controlLocation
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(46, 30)
        Me.lblKbn.Size = controlSize
        Me.lblKbn.TabIndex = 1293
        Me.lblKbn.Text = "区分"
        '
        'lblJigyoKbn
        '
        appearance37.BorderColor = System.Drawing.Color.Black
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblJigyoKbn.Appearance = appearance37
        Me.lblJigyoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(32, 148)
        Me.lblJigyoKbn.Location = controlLocation
        Me.lblJigyoKbn.Name = "lblJigyoKbn"
        controlSize = New System.Drawing.Size(20, 174)
        Me.lblJigyoKbn.Size = controlSize
        Me.lblJigyoKbn.TabIndex = 1292
        Me.lblJigyoKbn.Text = "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "区" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"

        '
        'txtKinyu1
        '
        Me.txtKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKinyu1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKinyu1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtKinyu1.IsScaleChanging = False
        controlLocation = New System.Drawing.Point(34, 502)
        Me.txtKinyu1.Location = controlLocation
        Me.txtKinyu1.MaxLength = 10
        Me.txtKinyu1.MaxRow = 2
        Me.txtKinyu1.Name = "txtKinyu1"
        Me.txtKinyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        controlSize = New System.Drawing.Size(79, 32)
        Me.txtKinyu1.Size = controlSize
        Me.txtKinyu1.TabIndex = 31
        Me.txtKinyu1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.TipIcon, 5000, False)

        '
        'txtPersentFree2
        '
        Me.txtPersentFree2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFree2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersentFree2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        controlLocation = New System.Drawing.Point(87, 478)
        Me.txtPersentFree2.Location = controlLocation
        Me.txtPersentFree2.MaxLength = 8
        Me.txtPersentFree2.Name = "txtPersentFree2"
        shortcutKeys = New System.String() {"Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtPersentFree2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(72, 21)
        Me.txtPersentFree2.Size = controlSize
        Me.txtPersentFree2.TabIndex = 29
        Me.txtPersentFree2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

        '
        'txtPersentFree1
        '
        Me.txtPersentFree1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFree1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersentFree1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        controlLocation = New System.Drawing.Point(87, 403)
        Me.txtPersentFree1.Location = controlLocation
        Me.txtPersentFree1.MaxLength = 8
        Me.txtPersentFree1.Name = "txtPersentFree1"
        shortcutKeys = New System.String() {"Enter", "Shift+Enter"}
        shortcutActions = New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtPersentFree1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutKeys, shortcutActions)
        controlSize = New System.Drawing.Size(72, 21)
        Me.txtPersentFree1.Size = controlSize
        Me.txtPersentFree1.TabIndex = 25
        Me.txtPersentFree1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

        '
        'lblTyokinKigoNo1
        '
        appearance30.BorderColor = System.Drawing.Color.Black
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Bottom"
        Me.lblTyokinKigoNo1.Appearance = appearance30
        Me.lblTyokinKigoNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyokinKigoNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyokinKigoNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        controlLocation = New System.Drawing.Point(31, 566)
        Me.lblTyokinKigoNo1.Location = controlLocation
        Me.lblTyokinKigoNo1.Name = "lblTyokinKigoNo1"
        Me.lblTyokinKigoNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        controlSize = New System.Drawing.Size(116, 29)
        Me.lblTyokinKigoNo1.Size = controlSize
        Me.lblTyokinKigoNo1.TabIndex = 1289
        Me.lblTyokinKigoNo1.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"

        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineV
        controlLocation = New System.Drawing.Point(207, 535)
        Me.JalnorexLine26.Location = controlLocation
        Me.JalnorexLine26.Name = "JalnorexLine26"
        controlSize = New System.Drawing.Size(143, 32)
        Me.JalnorexLine26.Size = controlSize
        Me.JalnorexLine26.TabIndex = 1282
        Me.JalnorexLine26.TabStop = False


        '
        'lblKozaNo
        '
        appearance31.BorderColor = System.Drawing.Color.Black
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.lblKozaNo.Appearance = appearance31
        Me.lblKozaNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaNo.JustifyPaddingLeft = 5
        Me.lblKozaNo.JustifyPaddingRight = 5
        controlLocation = New System.Drawing.Point(146, 535)
        Me.lblKozaNo.Location = controlLocation
        Me.lblKozaNo.Name = "lblKozaNo"
        controlSize = New System.Drawing.Size(62, 32)
        Me.lblKozaNo.Size = controlSize
        Me.lblKozaNo.TabIndex = 1281
        Me.lblKozaNo.Text = "口座番号"
        '
        'lblYokin
        '
        appearance38.BorderColor = System.Drawing.Color.Black
        appearance38.TextHAlignAsString = "Right"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblYokin.Appearance = appearance38
        Me.lblYokin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))


        '
        '顧客用に追加 ここまで-----------------------------
        '

    End Sub

End Class
