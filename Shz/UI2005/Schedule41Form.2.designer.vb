Partial Class frmShz10PerFuhyo41
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '内部処理専用デザイナー インスタンスです。
    'このオブジェクトを使用してデザインが可能です。
    'コードエディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo4_1Kingaku2E
        '
        Me.txtFhyo4_1Kingaku2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku2E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku2E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2E.TabIndex = 10
        Me.txtFhyo4_1Kingaku2E.TabStop = False
        Me.txtFhyo4_1Kingaku2E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku2E.Value = Nothing
        '
        'txtFhyo4_1Kingaku2D
        '
        Me.txtFhyo4_1Kingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku2D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku2D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku2D.Location = New System.Drawing.Point(342, 110)
        Me.txtFhyo4_1Kingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku2D.Name = "txtFhyo4_1Kingaku2D"
        Me.txtFhyo4_1Kingaku2D.ReadOnly = True
        Me.txtFhyo4_1Kingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku2D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2D.TabIndex = 9
        Me.txtFhyo4_1Kingaku2D.TabStop = False
        Me.txtFhyo4_1Kingaku2D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku2D.Value = Nothing
        '
        'txtFhyo4_1Kingaku2X
        '
        Me.txtFhyo4_1Kingaku2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku2X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku2X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku2X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku2X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku2X.Location = New System.Drawing.Point(181, 110)
        Me.txtFhyo4_1Kingaku2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku2X.Name = "txtFhyo4_1Kingaku2X"
        Me.txtFhyo4_1Kingaku2X.ReadOnly = True
        Me.txtFhyo4_1Kingaku2X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku2X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2X.TabIndex = 8
        Me.txtFhyo4_1Kingaku2X.TabStop = False
        Me.txtFhyo4_1Kingaku2X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku2X.Value = Nothing
        '
        'txtFhyo4_1Kingaku1E
        '
        Me.txtFhyo4_1Kingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku1E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1E.Location = New System.Drawing.Point(503, 37)
        Me.txtFhyo4_1Kingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1E.Name = "txtFhyo4_1Kingaku1E"
        Me.txtFhyo4_1Kingaku1E.ReadOnly = True
        Me.txtFhyo4_1Kingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1E.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_1Kingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1E.TabIndex = 2
        Me.txtFhyo4_1Kingaku1E.TabStop = False
        Me.txtFhyo4_1Kingaku1E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku1E.Value = Nothing
        '
        'txtFhyo4_1Kingaku1D
        '
        Me.txtFhyo4_1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1D.Location = New System.Drawing.Point(342, 37)
        Me.txtFhyo4_1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1D.Name = "txtFhyo4_1Kingaku1D"
        Me.txtFhyo4_1Kingaku1D.ReadOnly = True
        Me.txtFhyo4_1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1D.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1D.TabIndex = 1
        Me.txtFhyo4_1Kingaku1D.TabStop = False
        Me.txtFhyo4_1Kingaku1D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku1D.Value = Nothing
        '
        'txtFhyo4_1Kingaku1X
        '
        Me.txtFhyo4_1Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1X.Location = New System.Drawing.Point(181, 37)
        Me.txtFhyo4_1Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1X.Name = "txtFhyo4_1Kingaku1X"
        Me.txtFhyo4_1Kingaku1X.ReadOnly = True
        Me.txtFhyo4_1Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1X.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_1Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1X.TabIndex = 0
        Me.txtFhyo4_1Kingaku1X.TabStop = False
        Me.txtFhyo4_1Kingaku1X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku1X.Value = Nothing
        '
        'lblDescription
        '
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblDescription.Appearance = Appearance141
        Me.lblDescription.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDescription.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription.JustifyPaddingLeft = 1
        Me.lblDescription.JustifyPaddingRight = 1
        Me.lblDescription.Location = New System.Drawing.Point(2, 2)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(814, 20)
        Me.lblDescription.TabIndex = 873
        Me.lblDescription.Text = "「①課税標準額」、「①－１課税資産の譲渡等の対価の額」、「②消費税額」は【付表５－１】画面で入力してください。"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 22)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 872
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 646)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 554)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 512)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 390)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine19.TabIndex = 92
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine17.Location = New System.Drawing.Point(47, 308)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine17.TabIndex = 80
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine14.Location = New System.Drawing.Point(47, 226)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine14.TabIndex = 74
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 144)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        '
        'txtFhyo4_1Kingaku3E
        '
        Me.txtFhyo4_1Kingaku3E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku3E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku3E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku3E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku3E.Location = New System.Drawing.Point(503, 152)
        Me.txtFhyo4_1Kingaku3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku3E.Name = "txtFhyo4_1Kingaku3E"
        Me.txtFhyo4_1Kingaku3E.ReadOnly = True
        Me.txtFhyo4_1Kingaku3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku3E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3E.TabIndex = 14
        Me.txtFhyo4_1Kingaku3E.TabStop = False
        Me.txtFhyo4_1Kingaku3E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku3E.Value = Nothing
        '
        'txtFhyo4_1Kingaku3D
        '
        Me.txtFhyo4_1Kingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku3D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku3D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku3D.Location = New System.Drawing.Point(342, 152)
        Me.txtFhyo4_1Kingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku3D.Name = "txtFhyo4_1Kingaku3D"
        Me.txtFhyo4_1Kingaku3D.ReadOnly = True
        Me.txtFhyo4_1Kingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku3D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3D.TabIndex = 13
        Me.txtFhyo4_1Kingaku3D.TabStop = False
        Me.txtFhyo4_1Kingaku3D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku3D.Value = Nothing
        '
        'txtFhyo4_1Kingaku3X
        '
        Me.txtFhyo4_1Kingaku3X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku3X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku3X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku3X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku3X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku3X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku3X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku3X.Location = New System.Drawing.Point(181, 152)
        Me.txtFhyo4_1Kingaku3X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku3X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku3X.Name = "txtFhyo4_1Kingaku3X"
        Me.txtFhyo4_1Kingaku3X.ReadOnly = True
        Me.txtFhyo4_1Kingaku3X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku3X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku3X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3X.TabIndex = 12
        Me.txtFhyo4_1Kingaku3X.TabStop = False
        Me.txtFhyo4_1Kingaku3X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku3X.Value = Nothing
        '
        'lblFhyo4_1Kingaku13x3
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku13x3.Appearance = Appearance139
        Me.lblFhyo4_1Kingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku13x3.JustifyFull = True
        Me.lblFhyo4_1Kingaku13x3.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku13x3.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku13x3.Location = New System.Drawing.Point(2, 586)
        Me.lblFhyo4_1Kingaku13x3.Name = "lblFhyo4_1Kingaku13x3"
        Me.lblFhyo4_1Kingaku13x3.Size = New System.Drawing.Size(155, 16)
        Me.lblFhyo4_1Kingaku13x3.TabIndex = 870
        Me.lblFhyo4_1Kingaku13x3.Text = "（⑫－⑪）"
        '
        'lblFhyo4_1Kingaku13x1
        '
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku13x1.Appearance = Appearance138
        Me.lblFhyo4_1Kingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku13x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku13x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku13x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku13x1.Location = New System.Drawing.Point(2, 556)
        Me.lblFhyo4_1Kingaku13x1.Name = "lblFhyo4_1Kingaku13x1"
        Me.lblFhyo4_1Kingaku13x1.Size = New System.Drawing.Size(155, 16)
        Me.lblFhyo4_1Kingaku13x1.TabIndex = 869
        Me.lblFhyo4_1Kingaku13x1.Text = "合計差引地方消費税の"
        '
        'txtFhyo4_1Kingaku5E
        '
        Me.txtFhyo4_1Kingaku5E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku5E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku5E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku5E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku5E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku5E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku5E.Location = New System.Drawing.Point(503, 234)
        Me.txtFhyo4_1Kingaku5E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku5E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku5E.Name = "txtFhyo4_1Kingaku5E"
        Me.txtFhyo4_1Kingaku5E.ReadOnly = True
        Me.txtFhyo4_1Kingaku5E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku5E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku5E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5E.TabIndex = 22
        Me.txtFhyo4_1Kingaku5E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku5E.Value = Nothing
        '
        'YenLabel3
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.YenLabel3.Appearance = Appearance140
        Me.YenLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel3.Location = New System.Drawing.Point(644, 23)
        Me.YenLabel3.Name = "lblYen3"
        Me.YenLabel3.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel3.TabIndex = 868
        Me.YenLabel3.Text = "円"
        '
        'txtFhyo4_1Kingaku5D
        '
        Me.txtFhyo4_1Kingaku5D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku5D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo4_1Kingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku5D.Location = New System.Drawing.Point(342, 234)
        Me.txtFhyo4_1Kingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku5D.Name = "txtFhyo4_1Kingaku5D"
        Me.txtFhyo4_1Kingaku5D.ReadOnly = True
        Me.txtFhyo4_1Kingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku5D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5D.TabIndex = 21
        Me.txtFhyo4_1Kingaku5D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku5D.Value = Nothing
        '
        'YenLabel1
        '
        Appearance128.TextHAlignAsString = "Center"
        Appearance128.TextVAlignAsString = "Middle"
        Me.YenLabel1.Appearance = Appearance128
        Me.YenLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel1.Location = New System.Drawing.Point(319, 23)
        Me.YenLabel1.Name = "lblYen1"
        Me.YenLabel1.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel1.TabIndex = 866
        Me.YenLabel1.Text = "円"
        '
        'txtFhyo4_1Kingaku16F
        '
        Me.txtFhyo4_1Kingaku16F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku16F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku16F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    End Sub

End Class
