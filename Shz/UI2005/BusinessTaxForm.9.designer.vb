Partial Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtJigyoKazei25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25C.Name = "txtJigyoKazei25C"
        Me.txtJigyoKazei25C.ReadOnly = True
        Me.txtJigyoKazei25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei25C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei25C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25C.TabIndex = 100
        Me.txtJigyoKazei25C.TabStop = False
        Me.txtJigyoKazei25C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei25C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei25C.Value = Nothing
        '
        'txtJigyoKazei25B
        '
        Me.txtJigyoKazei25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei25B.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25B.Location = New System.Drawing.Point(319, 1046)
        Me.txtJigyoKazei25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25B.Name = "txtJigyoKazei25B"
        Me.txtJigyoKazei25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei25B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25B.TabIndex = 99
        Me.txtJigyoKazei25B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei25B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei25B.Value = Nothing
        '
        'txtJigyoKazei25A
        '
        Me.txtJigyoKazei25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei25A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25A.Location = New System.Drawing.Point(176, 1046)
        Me.txtJigyoKazei25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25A.Name = "txtJigyoKazei25A"
        Me.txtJigyoKazei25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei25A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25A.TabIndex = 98
        Me.txtJigyoKazei25A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei25A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei25A.Value = Nothing
        '
        'lblJigyoKazei25x2
        '
        Me.lblJigyoKazei25x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei25x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei25x2.IsEllipse = True
        Me.lblJigyoKazei25x2.Location = New System.Drawing.Point(156, 1052)
        Me.lblJigyoKazei25x2.Name = "lblJigyoKazei25x2"
        Me.lblJigyoKazei25x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei25x2.TabIndex = 1127
        Me.lblJigyoKazei25x2.TabStop = False
        Me.lblJigyoKazei25x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei25x1
        '
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei25x1.Appearance = Appearance193
        Me.lblJigyoKazei25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei25x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei25x1.Location = New System.Drawing.Point(152, 1038)
        Me.lblJigyoKazei25x1.Name = "lblJigyoKazei25x1"
        Me.lblJigyoKazei25x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei25x1.TabIndex = 1126
        Me.lblJigyoKazei25x1.Text = "25"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine78.Location = New System.Drawing.Point(27, 1283)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine78.TabIndex = 1123
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine77.Location = New System.Drawing.Point(27, 1242)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine77.TabIndex = 1122
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine76.Location = New System.Drawing.Point(27, 1201)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine76.TabIndex = 1121
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine75.Location = New System.Drawing.Point(27, 1160)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine75.TabIndex = 1120
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine74.Location = New System.Drawing.Point(27, 1119)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine74.TabIndex = 1119
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine73.Location = New System.Drawing.Point(27, 1078)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine73.TabIndex = 1118
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.[Theta]
        Me.JalnorexLine70.Location = New System.Drawing.Point(460, 997)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine70.TabIndex = 1115
        Me.JalnorexLine70.TabStop = False
        '
        'txtJigyoKazei24B
        '
        Me.txtJigyoKazei24B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei24B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei24B.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei24B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei24B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei24B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei24B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei24B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei24B.Location = New System.Drawing.Point(319, 1005)
        Me.txtJigyoKazei24B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei24B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei24B.Name = "txtJigyoKazei24B"
        Me.txtJigyoKazei24B.ReadOnly = True
        Me.txtJigyoKazei24B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei24B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei24B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei24B.TabIndex = 96
        Me.txtJigyoKazei24B.TabStop = False
        Me.txtJigyoKazei24B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei24B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei24B.Value = Nothing
        '
        'txtJigyoKazei24A
        '
        Me.txtJigyoKazei24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei24A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei24A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei24A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei24A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei24A.Location = New System.Drawing.Point(176, 1005)
        Me.txtJigyoKazei24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei24A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei24A.Name = "txtJigyoKazei24A"
        Me.txtJigyoKazei24A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei24A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei24A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei24A.TabIndex = 95
        Me.txtJigyoKazei24A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei24A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei24A.Value = Nothing
        '
        'lblJigyoKazei24x3
        '
        Me.lblJigyoKazei24x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei24x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei24x3.IsEllipse = True
        Me.lblJigyoKazei24x3.Location = New System.Drawing.Point(156, 1011)
        Me.lblJigyoKazei24x3.Name = "lblJigyoKazei24x3"
        Me.lblJigyoKazei24x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei24x3.TabIndex = 1112
        Me.lblJigyoKazei24x3.TabStop = False
        Me.lblJigyoKazei24x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei24x2
        '
        Appearance194.TextHAlignAsString = "Center"
        Appearance194.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei24x2.Appearance = Appearance194
        Me.lblJigyoKazei24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei24x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei24x2.Location = New System.Drawing.Point(152, 997)
        Me.lblJigyoKazei24x2.Name = "lblJigyoKazei24x2"
        Me.lblJigyoKazei24x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei24x2.TabIndex = 1111
        Me.lblJigyoKazei24x2.Text = "24"
        '
        'lblJigyoKazei24x1
        '
        Appearance195.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance195.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei24x1.Appearance = Appearance195
        Me.lblJigyoKazei24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei24x1.JustifyFull = True
        Me.lblJigyoKazei24x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei24x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei24x1.Location = New System.Drawing.Point(28, 997)
        Me.lblJigyoKazei24x1.Name = "lblJigyoKazei24x1"
        Me.lblJigyoKazei24x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei24x1.TabIndex = 1110
        Me.lblJigyoKazei24x1.Text = "貸倒金"
        '
        'txtJigyoKazei23G
        '
        Me.txtJigyoKazei23G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23G.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei23G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei23G.Location = New System.Drawing.Point(1035, 964)
        Me.txtJigyoKazei23G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23G.Name = "txtJigyoKazei23G"
        Me.txtJigyoKazei23G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei23G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei23G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23G.TabIndex = 94
        Me.txtJigyoKazei23G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei23G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei23G.Value = Nothing
        '
        'txtJigyoKazei23C
        '
        Me.txtJigyoKazei23C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei23C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei23C.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtJigyoKazei23C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei23C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei23C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei23C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei23C.Location = New System.Drawing.Point(462, 964)
        Me.txtJigyoKazei23C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei23C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei23C.Name = "txtJigyoKazei23C"
        Me.txtJigyoKazei23C.ReadOnly = True
        Me.txtJigyoKazei23C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei23C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei23C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei23C.TabIndex = 92
        Me.txtJigyoKazei23C.TabStop = False
        Me.txtJigyoKazei23C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtJigyoKazei23C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei23C.Value = Nothing
        '
        'BusinessTaxAmount23B
        '
        Me.BusinessTaxAmount23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount23B.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount23B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount23B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount23B.Location = New System.Drawing.Point(319, 964)
        Me.BusinessTaxAmount23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount23B.Name = "txtJigyoKazei23B"
        Me.BusinessTaxAmount23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount23B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount23B.TabIndex = 91
        Me.BusinessTaxAmount23B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.BusinessTaxAmount23B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount23B.Value = Nothing
        '
        'BusinessTaxAmount23A
        '
        Me.BusinessTaxAmount23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount23A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount23A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount23A.Location = New System.Drawing.Point(176, 964)
        Me.BusinessTaxAmount23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount23A.Name = "txtJigyoKazei23A"
        Me.BusinessTaxAmount23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount23A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount23A.TabIndex = 90
        Me.BusinessTaxAmount23A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.BusinessTaxAmount23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount23A.Value = Nothing
        '
        'BusinessTaxLabel23x3
        '
        Me.BusinessTaxLabel23x3.BackColor = System.Drawing.SystemColors.Control
        Me.BusinessTaxLabel23x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BusinessTaxLabel23x3.IsEllipse = True
        Me.BusinessTaxLabel23x3.Location = New System.Drawing.Point(156, 970)
        Me.BusinessTaxLabel23x3.Name = "lblJigyoKazei23x3"
        Me.BusinessTaxLabel23x3.Size = New System.Drawing.Size(13, 13)
        Me.BusinessTaxLabel23x3.TabIndex = 1104
        Me.BusinessTaxLabel23x3.TabStop = False
        Me.BusinessTaxLabel23x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'BusinessTaxLabel23x2
        '
        Appearance196.TextHAlignAsString = "Center"
        Appearance196.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel23x2.Appearance = Appearance196
        Me.BusinessTaxLabel23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel23x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel23x2.Location = New System.Drawing.Point(152, 956)
        Me.BusinessTaxLabel23x2.Name = "lblJigyoKazei23x2"
        Me.BusinessTaxLabel23x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel23x2.TabIndex = 1103
        Me.BusinessTaxLabel23x2.Text = "23"
        '
        'BusinessTaxLabel23x1
        '
        Appearance197.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance197.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel23x1.Appearance = Appearance197
        Me.BusinessTaxLabel23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel23x1.JustifyFull = True
        Me.BusinessTaxLabel23x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel23x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel23x1.Location = New System.Drawing.Point(28, 956)
        Me.BusinessTaxLabel23x1.Name = "lblJigyoKazei23x1"
        Me.BusinessTaxLabel23x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel23x1.TabIndex = 1102
        Me.BusinessTaxLabel23x1.Text = "地代家賃"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.[Theta]
        Me.JalnorexLine67.Location = New System.Drawing.Point(460, 915)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine67.TabIndex = 1099
        Me.JalnorexLine67.TabStop = False
        '
        'BusinessTaxAmount22B
        '
        Me.BusinessTaxAmount22B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BusinessTaxAmount22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount22B.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount22B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BusinessTaxAmount22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.BusinessTaxAmount22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount22B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.BusinessTaxAmount22B.Location = New System.Drawing.Point(319, 923)
        Me.BusinessTaxAmount22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount22B.Name = "txtJigyoKazei22B"
        Me.BusinessTaxAmount22B.ReadOnly = True
        Me.BusinessTaxAmount22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount22B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount22B.TabIndex = 89
        Me.BusinessTaxAmount22B.TabStop = False
        Me.BusinessTaxAmount22B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.BusinessTaxAmount22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount22B.Value = Nothing
        '
        'BusinessTaxAmount22A
        '
        Me.BusinessTaxAmount22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount22A.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.BusinessTaxAmount22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount22A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount22A.Location = New System.Drawing.Point(176, 923)
        Me.BusinessTaxAmount22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount22A.Name = "txtJigyoKazei22A"
        Me.BusinessTaxAmount22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount22A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount22A.TabIndex = 88
        Me.BusinessTaxAmount22A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.BusinessTaxAmount22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount22A.Value = Nothing
        '
        'BusinessTaxLabel22x3
        '
        Me.BusinessTaxLabel22x3.BackColor = System.Drawing.SystemColors.Control
        Me.BusinessTaxLabel22x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BusinessTaxLabel22x3.IsEllipse = True
        Me.BusinessTaxLabel22x3.Location = New System.Drawing.Point(156, 929)
        Me.BusinessTaxLabel22x3.Name = "lblJigyoKazei22x3"
        Me.BusinessTaxLabel22x3.Size = New System.Drawing.Size(13, 13)
        Me.BusinessTaxLabel22x3.TabIndex = 1096
        Me.BusinessTaxLabel22x3.TabStop = False
        Me.BusinessTaxLabel22x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
