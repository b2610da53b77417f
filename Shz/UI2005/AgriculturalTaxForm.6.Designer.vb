Partial Class frmShz10PerKazeiNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'AgriTax2JigyoFInput
        '
        Me.AgriTax2JigyoFInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AgriTax2JigyoFInput.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AgriTax2JigyoFInput.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.AgriTax2JigyoFInput.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AgriTax2JigyoFInput.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.AgriTax2JigyoFInput.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.AgriTax2JigyoFInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax2JigyoFInput.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.AgriTax2JigyoFInput.Location = New System.Drawing.Point(891, 181)
        Me.AgriTax2JigyoFInput.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.AgriTax2JigyoFInput.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.AgriTax2JigyoFInput.Name = "txtNogyoKazei2JigyoF"
        Me.AgriTax2JigyoFInput.ReadOnly = True
        Me.AgriTax2JigyoFInput.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.AgriTax2JigyoFInput.Size = New System.Drawing.Size(138, 24)
        Me.AgriTax2JigyoFInput.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.AgriTax2JigyoFInput.TabIndex = 16
        Me.AgriTax2JigyoFInput.TabStop = False
        Me.AgriTax2JigyoFInput.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.AgriTax2JigyoFInput.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.AgriTax2JigyoFInput.Value = Nothing
        '
        'AgriTax2KajiFInput
        '
        Me.AgriTax2KajiFInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AgriTax2KajiFInput.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AgriTax2KajiFInput.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.AgriTax2KajiFInput.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AgriTax2KajiFInput.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.AgriTax2KajiFInput.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.AgriTax2KajiFInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgriTax2KajiFInput.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.AgriTax2KajiFInput.Location = New System.Drawing.Point(891, 140)
        Me.AgriTax2KajiFInput.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.AgriTax2KajiFInput.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.AgriTax2KajiFInput.Name = "txtNogyoKazei2KajiF"
        Me.AgriTax2KajiFInput.ReadOnly = True
        Me.AgriTax2KajiFInput.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.AgriTax2KajiFInput.Size = New System.Drawing.Size(138, 24)
        Me.AgriTax2KajiFInput.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.AgriTax2KajiFInput.TabIndex = 10
        Me.AgriTax2KajiFInput.TabStop = False
        Me.AgriTax2KajiFInput.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.AgriTax2KajiFInput.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.AgriTax2KajiFInput.Value = Nothing
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine108.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine108.Location = New System.Drawing.Point(890, 419)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine108.TabIndex = 1295
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine109.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine109.Location = New System.Drawing.Point(890, 378)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine109.TabIndex = 1294
        Me.JalnorexLine109.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine110.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine110.Location = New System.Drawing.Point(890, 337)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine110.TabIndex = 1293
        Me.JalnorexLine110.TabStop = False
        '
        'txtNogyoKazei3F
        '
        Me.txtNogyoKazei3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtNogyoKazei3F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei3F.Location = New System.Drawing.Point(891, 222)
        Me.txtNogyoKazei3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3F.Name = "txtNogyoKazei3F"
        Me.txtNogyoKazei3F.ReadOnly = True
        Me.txtNogyoKazei3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei3F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3F.TabIndex = 22
        Me.txtNogyoKazei3F.TabStop = False
        Me.txtNogyoKazei3F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtNogyoKazei3F.Value = Nothing
        '
        'txtNogyoKazei1F
        '
        Me.txtNogyoKazei1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1F.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtNogyoKazei1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1F.Location = New System.Drawing.Point(891, 106)
        Me.txtNogyoKazei1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1F.Name = "txtNogyoKazei1F"
        Me.txtNogyoKazei1F.ReadOnly = True
        Me.txtNogyoKazei1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei1F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1F.TabIndex = 5
        Me.txtNogyoKazei1F.TabStop = False
        Me.txtNogyoKazei1F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtNogyoKazei1F.Value = Nothing
        '
        'YenLabel6
        '
        appearance290.TextHAlignAsString = "Center"
        appearance290.TextVAlignAsString = "Middle"
        Me.YenLabel6.Appearance = appearance290
        Me.YenLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel6.Location = New System.Drawing.Point(1016, 93)
        Me.YenLabel6.Name = "lblYen6"
        Me.YenLabel6.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel6.TabIndex = 1289
        Me.YenLabel6.Text = "円"
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine107.Location = New System.Drawing.Point(888, 33)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(1, 1618)
        Me.JalnorexLine107.TabIndex = 1282
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine106.Location = New System.Drawing.Point(746, 1568)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine106.TabIndex = 1281
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine105.Location = New System.Drawing.Point(604, 1568)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine105.TabIndex = 1280
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine104.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine104.Location = New System.Drawing.Point(460, 1568)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine104.TabIndex = 1279
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine103.Location = New System.Drawing.Point(317, 1568)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine103.TabIndex = 1278
        Me.JalnorexLine103.TabStop = False
        '
        'lblNogyoKazei34x2
        '
        appearance291.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance291.TextHAlignAsString = "Center"
        appearance291.TextVAlignAsString = "Top"
        Me.lblNogyoKazei34x2.Appearance = appearance291
        Me.lblNogyoKazei34x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x2.Location = New System.Drawing.Point(28, 1547)
        Me.lblNogyoKazei34x2.Name = "lblNogyoKazei34x2"
        Me.lblNogyoKazei34x2.Size = New System.Drawing.Size(125, 20)
        Me.lblNogyoKazei34x2.TabIndex = 1277
        Me.lblNogyoKazei34x2.Text = "樹牛馬等の育成費用"
        '
        'lblNogyoKazei34x1
        '
        appearance292.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance292.TextHAlignAsString = "Center"
        appearance292.TextVAlignAsString = "Bottom"
        Me.lblNogyoKazei34x1.Appearance = appearance292
        Me.lblNogyoKazei34x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x1.Location = New System.Drawing.Point(28, 1527)
        Me.lblNogyoKazei34x1.Name = "lblNogyoKazei34x1"
        Me.lblNogyoKazei34x1.Size = New System.Drawing.Size(125, 20)
        Me.lblNogyoKazei34x1.TabIndex = 1276
        Me.lblNogyoKazei34x1.Text = "経費から差し引く果"
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine102.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine102.Location = New System.Drawing.Point(746, 1527)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine102.TabIndex = 1275
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine101.Location = New System.Drawing.Point(604, 1527)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine101.TabIndex = 1274
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine100.Location = New System.Drawing.Point(460, 1527)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine100.TabIndex = 1273
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine99.Location = New System.Drawing.Point(317, 1527)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine99.TabIndex = 1272
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine98.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine98.Location = New System.Drawing.Point(746, 1486)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine98.TabIndex = 1271
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine97.Location = New System.Drawing.Point(604, 1486)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine97.TabIndex = 1270
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine96.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine96.Location = New System.Drawing.Point(460, 1486)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine96.TabIndex = 1269
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine95.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine95.Location = New System.Drawing.Point(317, 1486)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine95.TabIndex = 1268
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine94.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine94.Location = New System.Drawing.Point(746, 1445)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine94.TabIndex = 1267
        Me.JalnorexLine94.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine93.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine93.Location = New System.Drawing.Point(604, 1445)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine93.TabIndex = 1266
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine62.Location = New System.Drawing.Point(460, 1445)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine62.TabIndex = 1265
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine61.Location = New System.Drawing.Point(317, 1445)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine61.TabIndex = 1264
        Me.JalnorexLine61.TabStop = False
        '
        'txtNogyoKazei34A
        '
        Me.txtNogyoKazei34A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei34A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtNogyoKazei34A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei34A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei34A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei34A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei34A.Location = New System.Drawing.Point(176, 1535)
        Me.txtNogyoKazei34A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei34A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei34A.Name = "txtNogyoKazei34A"
        Me.txtNogyoKazei34A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei34A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei34A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei34A.TabIndex = 164
        Me.txtNogyoKazei34A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei34A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtNogyoKazei34A.Value = Nothing
        '
        'txtNogyoKazei33A
        '
        Me.txtNogyoKazei33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei33A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtNogyoKazei33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei33A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei33A.Location = New System.Drawing.Point(176, 1494)
        Me.txtNogyoKazei33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei33A.Name = "txtNogyoKazei33A"
        Me.txtNogyoKazei33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei33A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei33A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei33A.TabIndex = 163
        Me.txtNogyoKazei33A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtNogyoKazei33A.Value = Nothing
        '
        'txtNogyoKazei32A
        '
        Me.txtNogyoKazei32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei32A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtNogyoKazei32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei32A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei32A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei32A.Location = New System.Drawing.Point(176, 1453)
        Me.txtNogyoKazei32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei32A.Name = "txtNogyoKazei32A"
        Me.txtNogyoKazei32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei32A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei32A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei32A.TabIndex = 162
        Me.txtNogyoKazei32A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei32A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtNogyoKazei32A.Value = Nothing
        '
        'lblNogyoKazei34x4
        '
        Me.lblNogyoKazei34x4.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei34x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei34x4.IsEllipse = True
        Me.lblNogyoKazei34x4.Location = New System.Drawing.Point(156, 1541)
        Me.lblNogyoKazei34x4.Name = "lblNogyoKazei34x4"
        Me.lblNogyoKazei34x4.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei34x4.TabIndex = 1260
        Me.lblNogyoKazei34x4.TabStop = False
        Me.lblNogyoKazei34x4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei34x3
        '
        appearance293.TextHAlignAsString = "Center"
        appearance293.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei34x3.Appearance = appearance293
        Me.lblNogyoKazei34x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei34x3.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei34x3.Location = New System.Drawing.Point(152, 1527)
        Me.lblNogyoKazei34x3.Name = "lblNogyoKazei34x3"
        Me.lblNogyoKazei34x3.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei34x3.TabIndex = 1259
        Me.lblNogyoKazei34x3.Text = "34"
        '
        'lblNogyoKazei33x3
        '
        Me.lblNogyoKazei33x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei33x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei33x3.IsEllipse = True
        Me.lblNogyoKazei33x3.Location = New System.Drawing.Point(156, 1500)
        Me.lblNogyoKazei33x3.Name = "lblNogyoKazei33x3"
        Me.lblNogyoKazei33x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei33x3.TabIndex = 1258
        Me.lblNogyoKazei33x3.TabStop = False
        Me.lblNogyoKazei33x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei33x2
        '
        appearance294.TextHAlignAsString = "Center"
        appearance294.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei33x2.Appearance = appearance294
        Me.lblNogyoKazei33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei33x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei33x2.Location = New System.Drawing.Point(152, 1486)
        Me.lblNogyoKazei33x2.Name = "lblNogyoKazei33x2"
        Me.lblNogyoKazei33x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei33x2.TabIndex = 1257
        Me.lblNogyoKazei33x2.Text = "33"
        '
        'lblNogyoKazei32x3
        '
        Me.lblNogyoKazei32x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei32x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei32x3.IsEllipse = True
        Me.lblNogyoKazei32x3.Location = New System.Drawing.Point(156, 1459)
        Me.lblNogyoKazei32x3.Name = "lblNogyoKazei32x3"
        Me.lblNogyoKazei32x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei32x3.TabIndex = 1256
        Me.lblNogyoKazei32x3.TabStop = False
        Me.lblNogyoKazei32x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei32x2
        '
        appearance295.TextHAlignAsString = "Center"
        appearance295.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei32x2.Appearance = appearance295
        Me.lblNogyoKazei32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei32x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei32x2.Location = New System.Drawing.Point(152, 1445)
        Me.lblNogyoKazei32x2.Name = "lblNogyoKazei32x2"
        Me.lblNogyoKazei32x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei32x2.TabIndex = 1255
        Me.lblNogyoKazei32x2.Text = "32"
        '
        'lblNogyoKazei33x1
        '
        appearance296.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance296.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei33x1.Appearance = appearance296
        Me.lblNogyoKazei33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei33x1.JustifyFull = True
        Me.lblNogyoKazei33x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei33x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei33x1.Location = New System.Drawing.Point(112, 1486)
        Me.lblNogyoKazei33x1.Name = "lblNogyoKazei33x1"
        Me.lblNogyoKazei33x1.Size = New System.Drawing.Size(39, 40)
        Me.lblNogyoKazei33x1.TabIndex = 1254
        Me.lblNogyoKazei33x1.Text = "期末"
        '
        'lblNogyoKazei32x1
        '
        appearance297.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance297.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei32x1.Appearance = appearance297
        Me.lblNogyoKazei32x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei32x1.JustifyFull = True
        Me.lblNogyoKazei32x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei32x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei32x1.Location = New System.Drawing.Point(112, 1445)
        Me.lblNogyoKazei32x1.Name = "lblNogyoKazei32x1"
        Me.lblNogyoKazei32x1.Size = New System.Drawing.Size(39, 40)
        Me.lblNogyoKazei32x1.TabIndex = 1253
        Me.lblNogyoKazei32x1.Text = "期首"
        '
    End Sub
End Class
