Partial Class frmShzVR030Fuhyo43
    Inherits frmShz8PerTreePageBase

    'フォームをデザイナーで変更する場合は、以下を使用してください。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'コントロールの設定
        '  ※データバインドの設定を行うとコードエディタで編集した内容が 
        '    消える場合があります。データバインドの設定はデザイナで行ってください。
        'txtFhyo4_3Kingaku2B
        Me.txtFhyo4_3Kingaku2B.Value = Nothing
        'txtFhyo4_3Kingaku2A
        Me.txtFhyo4_3Kingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku2A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku2A.Location = New System.Drawing.Point(208, 110)
        Me.txtFhyo4_3Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku2A.Name = "txtFhyo4_3Kingaku2A"
        Me.txtFhyo4_3Kingaku2A.ReadOnly = True
        Me.txtFhyo4_3Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku2A.TabIndex = 6
        Me.txtFhyo4_3Kingaku2A.TabStop = False
        Me.txtFhyo4_3Kingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku2A.Value = Nothing
        'txtFhyo4_3Kingaku1B
        Me.txtFhyo4_3Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku1B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1B.Location = New System.Drawing.Point(422, 31)
        Me.txtFhyo4_3Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1B.Name = "txtFhyo4_3Kingaku1B"
        Me.txtFhyo4_3Kingaku1B.ReadOnly = True
        Me.txtFhyo4_3Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku1B.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_3Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1B.TabIndex = 1
        Me.txtFhyo4_3Kingaku1B.TabStop = False
        Me.txtFhyo4_3Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku1B.Value = Nothing
        'txtFhyo4_3Kingaku1A
        Me.txtFhyo4_3Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku1A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1A.Location = New System.Drawing.Point(208, 31)
        Me.txtFhyo4_3Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1A.Name = "txtFhyo4_3Kingaku1A"
        Me.txtFhyo4_3Kingaku1A.ReadOnly = True
        Me.txtFhyo4_3Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku1A.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_3Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1A.TabIndex = 0
        Me.txtFhyo4_3Kingaku1A.TabStop = False
        Me.txtFhyo4_3Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku1A.Value = Nothing
        'lblDescription
        appearance82.TextVAlignAsString = "Middle"
        Me.lblDescription.Appearance = appearance82
        Me.lblDescription.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDescription.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription.JustifyPaddingLeft = 1S
        Me.lblDescription.JustifyPaddingRight = 1S
        Me.lblDescription.Location = New System.Drawing.Point(2, 2)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(814, 20)
        Me.lblDescription.TabIndex = 873
        Me.lblDescription.Text = "「①課税標準額」、「①－１課税資産の譲渡等の対価の額」、「②消費税額」は【付表５－３】画面で入力してください。"
        'JalnorexLine53
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 22)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 872
        Me.JalnorexLine53.TabStop = False
        'JalnorexLine27
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 558)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        'JalnorexLine24
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 516)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = False
        'JalnorexLine23
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 474)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        'JalnorexLine19
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 390)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine19.TabIndex = 92
        Me.JalnorexLine19.TabStop = False
        'JalnorexLine17
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(47, 308)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine17.TabIndex = 80
        Me.JalnorexLine17.TabStop = False
        'JalnorexLine14
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(47, 226)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine14.TabIndex = 74
        Me.JalnorexLine14.TabStop = False
        'JalnorexLine12
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TransverseTopHorizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 144)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        'txtFhyo4_3Kingaku3B
        Me.txtFhyo4_3Kingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku3B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku3B.Location = New System.Drawing.Point(422, 152)
        Me.txtFhyo4_3Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku3B.Name = "txtFhyo4_3Kingaku3B"
        Me.txtFhyo4_3Kingaku3B.ReadOnly = True
        Me.txtFhyo4_3Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku3B.TabIndex = 10
        Me.txtFhyo4_3Kingaku3B.TabStop = False
        Me.txtFhyo4_3Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku3B.Value = Nothing
        'txtFhyo4_3Kingaku3A
        Me.txtFhyo4_3Kingaku3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku3A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku3A.Location = New System.Drawing.Point(208, 152)
        Me.txtFhyo4_3Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku3A.Name = "txtFhyo4_3Kingaku3A"
        Me.txtFhyo4_3Kingaku3A.ReadOnly = True
        Me.txtFhyo4_3Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku3A.TabIndex = 9
        Me.txtFhyo4_3Kingaku3A.TabStop = False
        Me.txtFhyo4_3Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku3A.Value = Nothing
        'txtFhyo4_3Kingaku5B
        Me.txtFhyo4_3Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku5B.Location = New System.Drawing.Point(422, 234)
        Me.txtFhyo4_3Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku5B.Name = "txtFhyo4_3Kingaku5B"
        Me.txtFhyo4_3Kingaku5B.ReadOnly = True
        Me.txtFhyo4_3Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku5B.TabIndex = 16
        Me.txtFhyo4_3Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku5B.Value = Nothing
        'YenUnitLabel3
        appearance93.TextHAlignAsString = "Center"
        appearance93.TextVAlignAsString = "Middle"
        Me.YenUnitLabel3.Appearance = appearance93
        Me.YenUnitLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenUnitLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel3.Location = New System.Drawing.Point(798, 23)
        Me.YenUnitLabel3.Name = "lblYen3"
        Me.YenUnitLabel3.Size = New System.Drawing.Size(16, 15)
        Me.YenUnitLabel3.TabIndex = 868
        Me.YenUnitLabel3.Text = "円"
        'txtFhyo4_3Kingaku5A
        Me.txtFhyo4_3Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku5A.Location = New System.Drawing.Point(208, 234)
        Me.txtFhyo4_3Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku5A.Name = "txtFhyo4_3Kingaku5A"
        Me.txtFhyo4_3Kingaku5A.ReadOnly = True
        Me.txtFhyo4_3Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku5A.TabIndex = 15
        Me.txtFhyo4_3Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku5A.Value = Nothing
        'YenUnitLabel1
        appearance94.TextHAlignAsString = "Center"
        appearance94.TextVAlignAsString = "Middle"
        Me.YenUnitLabel1.Appearance = appearance94
        Me.YenUnitLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenUnitLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel1.Location = New System.Drawing.Point(368, 23)
        Me.YenUnitLabel1.Name = "lblYen1"
        Me.YenUnitLabel1.Size = New System.Drawing.Size(16, 15)
        Me.YenUnitLabel1.TabIndex = 866
        Me.YenUnitLabel1.Text = "円"
        'txtFhyo4_3Kingaku13C
        Me.txtFhyo4_3Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku13C.Location = New System.Drawing.Point(636, 568)
        Me.txtFhyo4_3Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku13C.Name = "txtFhyo4_3Kingaku13C"
        Me.txtFhyo4_3Kingaku13C.ReadOnly = True
        Me.txtFhyo4_3Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku13C.TabIndex = 29
        Me.txtFhyo4_3Kingaku13C.TabStop = False
        Me.txtFhyo4_3Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku13C.Value = Nothing
        'JalnorexLine9
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ExVerticalDoubleDashed
        Me.JalnorexLine9.Location = New System.Drawing.Point(393, 559)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(214, 42)
        Me.JalnorexLine9.TabIndex = 74
        Me.JalnorexLine9.TabStop = False
        'JalnorexLine38
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ExVerticalDoubleDashed
        Me.JalnorexLine38.Location = New System.Drawing.Point(179, 559)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(214, 42)
        Me.JalnorexLine38.TabIndex = 74
        Me.JalnorexLine38.TabStop = False
        'txtFhyo4_3Kingaku12C
        Me.txtFhyo4_3Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku12C.Location = New System.Drawing.Point(636, 525)
        Me.txtFhyo4_3Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku12C.Name = "txtFhyo4_3Kingaku12C"
        Me.txtFhyo4_3Kingaku12C.ReadOnly = True
        Me.txtFhyo4_3Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku12C.TabIndex = 28
        Me.txtFhyo4_3Kingaku12C.TabStop = False
        Me.txtFhyo4_3Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku12C.Value = Nothing
        'JalnorexLine21
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ExVerticalDoubleDashed
        Me.JalnorexLine21.Location = New System.Drawing.Point(393, 516)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(214, 42)
        Me.JalnorexLine21.TabIndex = 70
        Me.JalnorexLine21.TabStop = False
        'JalnorexLine37
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ExVerticalDoubleDashed
        Me.JalnorexLine37.Location = New System.Drawing.Point(179, 516)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(214, 42)
        Me.JalnorexLine37.TabIndex = 70
        Me.JalnorexLine37.TabStop = False
        'txtFhyo4_3Kingaku11C
        Me.txtFhyo4_3Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_3Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku11C.Location = New System.Drawing.Point(636, 483)
        Me.txtFhyo4_3Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku11C.Name = "txtFhyo4_3Kingaku11C"
        Me.txtFhyo4_3Kingaku11C.ReadOnly = True
        Me.txtFhyo4_3Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousValidate})
        Me.txtFhyo4_3Kingaku11C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku11C.TabIndex = 27
        Me.txtFhyo4_3Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtFhyo4_3Kingaku11C.Value = Nothing
        'JalnorexLine25
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ExVerticalDoubleDashed
        Me.JalnorexLine25.Location = New System.Drawing.Point(393, 474)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(214, 42)
        Me.JalnorexLine25.TabIndex = 62
        Me.JalnorexLine25.TabStop = False
        'JalnorexLine33
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ExVerticalDoubleDashed
        Me.JalnorexLine33.Location = New System.Drawing.Point(179, 474)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(214, 42)
        Me.JalnorexLine33.TabIndex = 62
        Me.JalnorexLine33.TabStop = False
        'txtFhyo4_3Kingaku10C
        Me.txtFhyo4_3Kingaku10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku10C.ClearAction = GrapeCity.Win.Input.ClearAction.SetDBNull
        Me.txtFhyo4_3Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
