Partial Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_1Kingaku31F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku31F.Name = "txtFhyo5_1Kingaku31F"
        Me.txtFhyo5_1Kingaku31F.ReadOnly = True
        Me.txtFhyo5_1Kingaku31F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku31F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku31F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku31F.TabIndex = 138
        Me.txtFhyo5_1Kingaku31F.TabStop = False
        Me.txtFhyo5_1Kingaku31F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku31F.Value = Nothing
        '
        'txtFhyo5_1Kingaku29E
        '
        Me.txtFhyo5_1Kingaku29E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku29E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku29E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku29E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku29E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku29E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku29E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku29E.Location = New System.Drawing.Point(645, 337)
        Me.txtFhyo5_1Kingaku29E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku29E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku29E.Name = "txtFhyo5_1Kingaku29E"
        Me.txtFhyo5_1Kingaku29E.ReadOnly = True
        Me.txtFhyo5_1Kingaku29E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku29E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku29E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku29E.TabIndex = 129
        Me.txtFhyo5_1Kingaku29E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku29E.Value = Nothing
        '
        'txtFhyo5_1Kingaku29D
        '
        Me.txtFhyo5_1Kingaku29D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku29D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku29D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku29D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku29D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku29D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku29D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku29D.Location = New System.Drawing.Point(502, 337)
        Me.txtFhyo5_1Kingaku29D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku29D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku29D.Name = "txtFhyo5_1Kingaku29D"
        Me.txtFhyo5_1Kingaku29D.ReadOnly = True
        Me.txtFhyo5_1Kingaku29D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku29D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku29D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku29D.TabIndex = 128
        Me.txtFhyo5_1Kingaku29D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku29D.Value = Nothing
        '
        'lblFhyo5_1Kingaku29No
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku29No.Appearance = Appearance39
        Me.lblFhyo5_1Kingaku29No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku29No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku29No.Location = New System.Drawing.Point(338, 330)
        Me.lblFhyo5_1Kingaku29No.Name = "lblFhyo5_1Kingaku29No"
        Me.lblFhyo5_1Kingaku29No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku29No.TabIndex = 75
        Me.lblFhyo5_1Kingaku29No.Text = "29"
        '
        'lblFhyo5_1Kingaku29x2
        '
        Me.lblFhyo5_1Kingaku29x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku29x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku29x2.Location = New System.Drawing.Point(15, 352)
        Me.lblFhyo5_1Kingaku29x2.Name = "lblFhyo5_1Kingaku29x2"
        Me.lblFhyo5_1Kingaku29x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku29x2.TabIndex = 71
        Me.lblFhyo5_1Kingaku29x2.Text = "(⑧F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku29x4
        '
        Me.lblFhyo5_1Kingaku29x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku29x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku29x4.Location = New System.Drawing.Point(188, 336)
        Me.lblFhyo5_1Kingaku29x4.Name = "lblFhyo5_1Kingaku29x4"
        Me.lblFhyo5_1Kingaku29x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku29x4.TabIndex = 73
        Me.lblFhyo5_1Kingaku29x4.Text = "⑮×80%＋(⑬－⑮)×50%"
        '
        'lblFhyo5_1Kingaku29x5
        '
        Me.lblFhyo5_1Kingaku29x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku29x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku29x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku29x5.Location = New System.Drawing.Point(186, 353)
        Me.lblFhyo5_1Kingaku29x5.Name = "lblFhyo5_1Kingaku29x5"
        Me.lblFhyo5_1Kingaku29x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku29x5.TabIndex = 74
        Me.lblFhyo5_1Kingaku29x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku29x3
        '
        Me.lblFhyo5_1Kingaku29x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku29x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku29x3.Location = New System.Drawing.Point(161, 347)
        Me.lblFhyo5_1Kingaku29x3.Name = "lblFhyo5_1Kingaku29x3"
        Me.lblFhyo5_1Kingaku29x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku29x3.TabIndex = 72
        Me.lblFhyo5_1Kingaku29x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku29x1
        '
        Me.lblFhyo5_1Kingaku29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku29x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku29x1.Location = New System.Drawing.Point(2, 336)
        Me.lblFhyo5_1Kingaku29x1.Name = "lblFhyo5_1Kingaku29x1"
        Me.lblFhyo5_1Kingaku29x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku29x1.TabIndex = 70
        Me.lblFhyo5_1Kingaku29x1.Text = "第二種事業及び第五種事業"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine94.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine94.TabIndex = 758
        Me.JalnorexLine94.TabStop = False
        '
        'txtFhyo5_1Kingaku29F
        '
        Me.txtFhyo5_1Kingaku29F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku29F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku29F.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku29F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku29F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku29F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku29F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku29F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku29F.Location = New System.Drawing.Point(788, 337)
        Me.txtFhyo5_1Kingaku29F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku29F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku29F.Name = "txtFhyo5_1Kingaku29F"
        Me.txtFhyo5_1Kingaku29F.ReadOnly = True
        Me.txtFhyo5_1Kingaku29F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku29F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku29F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku29F.TabIndex = 130
        Me.txtFhyo5_1Kingaku29F.TabStop = False
        Me.txtFhyo5_1Kingaku29F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku29F.Value = Nothing
        '
        'txtFhyo5_1Kingaku28E
        '
        Me.txtFhyo5_1Kingaku28E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku28E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku28E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku28E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku28E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku28E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku28E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku28E.Location = New System.Drawing.Point(645, 296)
        Me.txtFhyo5_1Kingaku28E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku28E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku28E.Name = "txtFhyo5_1Kingaku28E"
        Me.txtFhyo5_1Kingaku28E.ReadOnly = True
        Me.txtFhyo5_1Kingaku28E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku28E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku28E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku28E.TabIndex = 125
        Me.txtFhyo5_1Kingaku28E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku28E.Value = Nothing
        '
        'txtFhyo5_1Kingaku28D
        '
        Me.txtFhyo5_1Kingaku28D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku28D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku28D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku28D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku28D.Location = New System.Drawing.Point(502, 296)
        Me.txtFhyo5_1Kingaku28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku28D.Name = "txtFhyo5_1Kingaku28D"
        Me.txtFhyo5_1Kingaku28D.ReadOnly = True
        Me.txtFhyo5_1Kingaku28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku28D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku28D.TabIndex = 124
        Me.txtFhyo5_1Kingaku28D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku28D.Value = Nothing
        '
        'lblFhyo5_1Kingaku28No
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku28No.Appearance = Appearance40
        Me.lblFhyo5_1Kingaku28No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku28No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku28No.Location = New System.Drawing.Point(338, 289)
        Me.lblFhyo5_1Kingaku28No.Name = "lblFhyo5_1Kingaku28No"
        Me.lblFhyo5_1Kingaku28No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku28No.TabIndex = 65
        Me.lblFhyo5_1Kingaku28No.Text = "28"
        '
        'lblFhyo5_1Kingaku28x2
        '
        Me.lblFhyo5_1Kingaku28x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku28x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku28x2.Location = New System.Drawing.Point(15, 311)
        Me.lblFhyo5_1Kingaku28x2.Name = "lblFhyo5_1Kingaku28x2"
        Me.lblFhyo5_1Kingaku28x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku28x2.TabIndex = 61
        Me.lblFhyo5_1Kingaku28x2.Text = "(⑧F+⑩F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku28x4
        '
        Me.lblFhyo5_1Kingaku28x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku28x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku28x4.Location = New System.Drawing.Point(188, 295)
        Me.lblFhyo5_1Kingaku28x4.Name = "lblFhyo5_1Kingaku28x4"
        Me.lblFhyo5_1Kingaku28x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku28x4.TabIndex = 63
        Me.lblFhyo5_1Kingaku28x4.Text = "⑮×80%＋(⑬－⑮)×60%"
        '
        'lblFhyo5_1Kingaku28x5
        '
        Me.lblFhyo5_1Kingaku28x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku28x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku28x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku28x5.Location = New System.Drawing.Point(186, 313)
        Me.lblFhyo5_1Kingaku28x5.Name = "lblFhyo5_1Kingaku28x5"
        Me.lblFhyo5_1Kingaku28x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku28x5.TabIndex = 64
        Me.lblFhyo5_1Kingaku28x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku28x3
        '
        Me.lblFhyo5_1Kingaku28x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku28x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku28x3.Location = New System.Drawing.Point(161, 306)
        Me.lblFhyo5_1Kingaku28x3.Name = "lblFhyo5_1Kingaku28x3"
        Me.lblFhyo5_1Kingaku28x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku28x3.TabIndex = 62
        Me.lblFhyo5_1Kingaku28x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku28x1
        '
        Me.lblFhyo5_1Kingaku28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku28x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku28x1.Location = New System.Drawing.Point(2, 295)
        Me.lblFhyo5_1Kingaku28x1.Name = "lblFhyo5_1Kingaku28x1"
        Me.lblFhyo5_1Kingaku28x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku28x1.TabIndex = 60
        Me.lblFhyo5_1Kingaku28x1.Text = "第二種事業及び第四種事業"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 288)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine93.TabIndex = 747
        Me.JalnorexLine93.TabStop = False
        '
        'txtFhyo5_1Kingaku28F
        '
        Me.txtFhyo5_1Kingaku28F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku28F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku28F.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku28F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku28F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku28F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku28F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku28F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku28F.Location = New System.Drawing.Point(788, 296)
        Me.txtFhyo5_1Kingaku28F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku28F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku28F.Name = "txtFhyo5_1Kingaku28F"
        Me.txtFhyo5_1Kingaku28F.ReadOnly = True
        Me.txtFhyo5_1Kingaku28F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku28F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku28F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku28F.TabIndex = 126
        Me.txtFhyo5_1Kingaku28F.TabStop = False
        Me.txtFhyo5_1Kingaku28F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku28F.Value = Nothing
        '
        'txtFhyo5_1Kingaku27E
        '
        Me.txtFhyo5_1Kingaku27E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku27E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku27E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku27E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku27E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku27E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku27E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku27E.Location = New System.Drawing.Point(645, 255)
        Me.txtFhyo5_1Kingaku27E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku27E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku27E.Name = "txtFhyo5_1Kingaku27E"
        Me.txtFhyo5_1Kingaku27E.ReadOnly = True
        Me.txtFhyo5_1Kingaku27E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku27E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku27E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku27E.TabIndex = 121
        Me.txtFhyo5_1Kingaku27E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku27E.Value = Nothing
        '
        'txtFhyo5_1Kingaku27D
        '
        Me.txtFhyo5_1Kingaku27D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku27D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku27D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku27D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku27D.Location = New System.Drawing.Point(502, 255)
        Me.txtFhyo5_1Kingaku27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku27D.Name = "txtFhyo5_1Kingaku27D"
        Me.txtFhyo5_1Kingaku27D.ReadOnly = True
        Me.txtFhyo5_1Kingaku27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku27D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku27D.TabIndex = 120
        Me.txtFhyo5_1Kingaku27D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku27D.Value = Nothing
        '
        'lblFhyo5_1Kingaku27No
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku27No.Appearance = Appearance41
        Me.lblFhyo5_1Kingaku27No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku27No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku27No.Location = New System.Drawing.Point(338, 249)
        Me.lblFhyo5_1Kingaku27No.Name = "lblFhyo5_1Kingaku27No"
        Me.lblFhyo5_1Kingaku27No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku27No.TabIndex = 56
        Me.lblFhyo5_1Kingaku27No.Text = "27"
        '
        'lblFhyo5_1Kingaku27x2
        '
        Me.lblFhyo5_1Kingaku27x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku27x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku27x2.Location = New System.Drawing.Point(15, 270)
        Me.lblFhyo5_1Kingaku27x2.Name = "lblFhyo5_1Kingaku27x2"
        Me.lblFhyo5_1Kingaku27x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku27x2.TabIndex = 51
        Me.lblFhyo5_1Kingaku27x2.Text = "(⑧F+⑨F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku27x4
        '
        Me.lblFhyo5_1Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku27x4.Location = New System.Drawing.Point(188, 254)
        Me.lblFhyo5_1Kingaku27x4.Name = "lblFhyo5_1Kingaku27x4"
        Me.lblFhyo5_1Kingaku27x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku27x4.TabIndex = 53
        Me.lblFhyo5_1Kingaku27x4.Text = "⑮×80%＋(⑬－⑮)×70%"
        '
        'lblFhyo5_1Kingaku27x5
        '
        Me.lblFhyo5_1Kingaku27x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku27x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku27x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku27x5.Location = New System.Drawing.Point(186, 273)
        Me.lblFhyo5_1Kingaku27x5.Name = "lblFhyo5_1Kingaku27x5"
        Me.lblFhyo5_1Kingaku27x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku27x5.TabIndex = 54
        Me.lblFhyo5_1Kingaku27x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku27x3
        '
        Me.lblFhyo5_1Kingaku27x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku27x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku27x3.Location = New System.Drawing.Point(161, 265)
        Me.lblFhyo5_1Kingaku27x3.Name = "lblFhyo5_1Kingaku27x3"
        Me.lblFhyo5_1Kingaku27x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku27x3.TabIndex = 52
        Me.lblFhyo5_1Kingaku27x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku27x1
        '
        Me.lblFhyo5_1Kingaku27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku27x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku27x1.Location = New System.Drawing.Point(2, 254)
        Me.lblFhyo5_1Kingaku27x1.Name = "lblFhyo5_1Kingaku27x1"
        Me.lblFhyo5_1Kingaku27x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku27x1.TabIndex = 50
        Me.lblFhyo5_1Kingaku27x1.Text = "第二種事業及び第三種事業"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 247)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine88.TabIndex = 736
        Me.JalnorexLine88.TabStop = False
        '
        'txtFhyo5_1Kingaku27F
        '
        Me.txtFhyo5_1Kingaku27F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku27F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku27F.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFhyo5_1Kingaku27F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku27F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku27F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
