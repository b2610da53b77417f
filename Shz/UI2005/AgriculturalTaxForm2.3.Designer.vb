Partial Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 1249)
        Me.JalnorexLine15.TabIndex = 904
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Portrait
        Me.JalnorexLine40.Location = New System.Drawing.Point(27, 91)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1148)
        Me.JalnorexLine40.TabIndex = 977
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine41.Location = New System.Drawing.Point(27, 131)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine41.TabIndex = 978
        Me.JalnorexLine41.TabStop = False
        '
        'lblNogyoKazei8x1
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei8x1.Appearance = Appearance26
        Me.lblNogyoKazei8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei8x1.JustifyFull = True
        Me.lblNogyoKazei8x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei8x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei8x1.Location = New System.Drawing.Point(28, 91)
        Me.lblNogyoKazei8x1.Name = "lblNogyoKazei8x1"
        Me.lblNogyoKazei8x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei8x1.TabIndex = 979
        Me.lblNogyoKazei8x1.Text = "租税公課"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine42.Location = New System.Drawing.Point(27, 172)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine42.TabIndex = 980
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine43.Location = New System.Drawing.Point(27, 213)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine43.TabIndex = 981
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine44.Location = New System.Drawing.Point(27, 254)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine44.TabIndex = 982
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine45.Location = New System.Drawing.Point(27, 295)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine45.TabIndex = 983
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine46.Location = New System.Drawing.Point(27, 336)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine46.TabIndex = 984
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine47.Location = New System.Drawing.Point(27, 377)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine47.TabIndex = 985
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine48.Location = New System.Drawing.Point(27, 418)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine48.TabIndex = 986
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine49.Location = New System.Drawing.Point(27, 459)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine49.TabIndex = 987
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine50.Location = New System.Drawing.Point(27, 500)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine50.TabIndex = 988
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine51.Location = New System.Drawing.Point(27, 541)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine51.TabIndex = 989
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine52.Location = New System.Drawing.Point(27, 582)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine52.TabIndex = 990
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Transverse
        Me.JalnorexLine53.Location = New System.Drawing.Point(27, 623)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine53.TabIndex = 991
        Me.JalnorexLine53.TabStop = False
        '
        'lblNogyoKazei8x2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei8x2.Appearance = Appearance27
        Me.lblNogyoKazei8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei8x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei8x2.Location = New System.Drawing.Point(152, 91)
        Me.lblNogyoKazei8x2.Name = "lblNogyoKazei8x2"
        Me.lblNogyoKazei8x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei8x2.TabIndex = 992
        Me.lblNogyoKazei8x2.Text = "⑧"
        '
        'txtNogyoKazei8A
        '
        Me.txtNogyoKazei8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8A.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei8A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8A.Location = New System.Drawing.Point(176, 99)
        Me.txtNogyoKazei8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8A.Name = "txtNogyoKazei8A"
        Me.txtNogyoKazei8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei8A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8A.TabIndex = 30
        Me.txtNogyoKazei8A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei8A.Value = Nothing
        '
        'txtNogyoKazei8B
        '
        Me.txtNogyoKazei8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8B.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei8B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei8B.Location = New System.Drawing.Point(319, 99)
        Me.txtNogyoKazei8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8B.Name = "txtNogyoKazei8B"
        Me.txtNogyoKazei8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei8B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8B.TabIndex = 31
        Me.txtNogyoKazei8B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei8B.Value = Nothing
        '
        'txtNogyoKazei8C
        '
        Me.txtNogyoKazei8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei8C.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei8C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei8C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei8C.Location = New System.Drawing.Point(462, 99)
        Me.txtNogyoKazei8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei8C.Name = "txtNogyoKazei8C"
        Me.txtNogyoKazei8C.ReadOnly = True
        Me.txtNogyoKazei8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei8C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei8C.TabIndex = 32
        Me.txtNogyoKazei8C.TabStop = False
        Me.txtNogyoKazei8C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei8C.Value = Nothing
        '
        'lblNogyoKazei9x1
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei9x1.Appearance = Appearance28
        Me.lblNogyoKazei9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei9x1.JustifyFull = True
        Me.lblNogyoKazei9x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei9x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei9x1.Location = New System.Drawing.Point(28, 132)
        Me.lblNogyoKazei9x1.Name = "lblNogyoKazei9x1"
        Me.lblNogyoKazei9x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei9x1.TabIndex = 998
        Me.lblNogyoKazei9x1.Text = "種苗費"
        '
        'lblNogyoKazei9x2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei9x2.Appearance = Appearance29
        Me.lblNogyoKazei9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei9x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei9x2.Location = New System.Drawing.Point(152, 132)
        Me.lblNogyoKazei9x2.Name = "lblNogyoKazei9x2"
        Me.lblNogyoKazei9x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei9x2.TabIndex = 999
        Me.lblNogyoKazei9x2.Text = "⑨"
        '
        'txtNogyoKazei9A
        '
        Me.txtNogyoKazei9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9A.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9A.Location = New System.Drawing.Point(176, 140)
        Me.txtNogyoKazei9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9A.Name = "txtNogyoKazei9A"
        Me.txtNogyoKazei9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei9A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9A.TabIndex = 35
        Me.txtNogyoKazei9A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei9A.Value = Nothing
        '
        'txtNogyoKazei9B
        '
        Me.txtNogyoKazei9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9B.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9B.Location = New System.Drawing.Point(319, 140)
        Me.txtNogyoKazei9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9B.Name = "txtNogyoKazei9B"
        Me.txtNogyoKazei9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei9B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9B.TabIndex = 36
        Me.txtNogyoKazei9B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei9B.Value = Nothing
        '
        'txtNogyoKazei9C
        '
        Me.txtNogyoKazei9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9C.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei9C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei9C.Location = New System.Drawing.Point(462, 140)
        Me.txtNogyoKazei9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9C.Name = "txtNogyoKazei9C"
        Me.txtNogyoKazei9C.ReadOnly = True
        Me.txtNogyoKazei9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei9C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9C.TabIndex = 37
        Me.txtNogyoKazei9C.TabStop = False
        Me.txtNogyoKazei9C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei9C.Value = Nothing
        '
        'txtNogyoKazei9D
        '
        Me.txtNogyoKazei9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9D.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9D.Location = New System.Drawing.Point(606, 140)
        Me.txtNogyoKazei9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9D.Name = "txtNogyoKazei9D"
        Me.txtNogyoKazei9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei9D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9D.TabIndex = 38
        Me.txtNogyoKazei9D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei9D.Value = Nothing
        '
        'txtNogyoKazei9E
        '
        Me.txtNogyoKazei9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei9E.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei9E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei9E.Location = New System.Drawing.Point(748, 140)
        Me.txtNogyoKazei9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei9E.Name = "txtNogyoKazei9E"
        Me.txtNogyoKazei9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei9E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei9E.TabIndex = 39
        Me.txtNogyoKazei9E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei9E.Value = Nothing
        '
        'lblNogyoKazei10x1
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei10x1.Appearance = Appearance30
        Me.lblNogyoKazei10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei10x1.JustifyFull = True
        Me.lblNogyoKazei10x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei10x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei10x1.Location = New System.Drawing.Point(28, 173)
        Me.lblNogyoKazei10x1.Name = "lblNogyoKazei10x1"
        Me.lblNogyoKazei10x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei10x1.TabIndex = 1005
        Me.lblNogyoKazei10x1.Text = "素畜費"
        '
        'lblNogyoKazei10x2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei10x2.Appearance = Appearance31
        Me.lblNogyoKazei10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei10x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei10x2.Location = New System.Drawing.Point(152, 173)
        Me.lblNogyoKazei10x2.Name = "lblNogyoKazei10x2"
        Me.lblNogyoKazei10x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei10x2.TabIndex = 1006
        Me.lblNogyoKazei10x2.Text = "⑩"
        '
        'txtNogyoKazei10A
        '
        Me.txtNogyoKazei10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei10A.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei10A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10A.Location = New System.Drawing.Point(176, 181)
        Me.txtNogyoKazei10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei10A.Name = "txtNogyoKazei10A"
        Me.txtNogyoKazei10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei10A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10A.TabIndex = 42
        Me.txtNogyoKazei10A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei10A.Value = Nothing
        '
        'txtNogyoKazei10C
        '
        Me.txtNogyoKazei10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei10C.ClearAction = GrapeCity.Win.Input.ClearAction.ToDefault
        Me.txtNogyoKazei10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei10C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei10C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei10C.Location = New System.Drawing.Point(462, 181)
        Me.txtNogyoKazei10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei10C.Name = "txtNogyoKazei10C"
        Me.txtNogyoKazei10C.ReadOnly = True
        Me.txtNogyoKazei10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei10C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10C.TabIndex = 44
        Me.txtNogyoKazei10C.TabStop = False
        Me.txtNogyoKazei10C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei10C.Value = Nothing
        '
        'lblNogyoKazei11x1
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei11x1.Appearance = Appearance1
        Me.lblNogyoKazei11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei11x1.JustifyFull = True
        Me.lblNogyoKazei11x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei11x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei11x1.Location = New System.Drawing.Point(28, 214)
        Me.lblNogyoKazei11x1.Name = "lblNogyoKazei11x1"
    End Sub

End Class
