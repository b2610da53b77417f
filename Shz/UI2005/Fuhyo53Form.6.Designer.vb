Partial Public Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。コード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5_3Kingaku32x5
        '
        Me.lblFhyo5_3Kingaku32x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku32x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku32x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku32x5.Location = New System.Drawing.Point(186, 476)
        Me.lblFhyo5_3Kingaku32x5.Name = "lblFhyo5_3Kingaku32x5"
        Me.lblFhyo5_3Kingaku32x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku32x5.TabIndex = 94
        Me.lblFhyo5_3Kingaku32x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku32x3
        '
        Me.lblFhyo5_3Kingaku32x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku32x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku32x3.Location = New System.Drawing.Point(161, 470)
        Me.lblFhyo5_3Kingaku32x3.Name = "lblFhyo5_3Kingaku32x3"
        Me.lblFhyo5_3Kingaku32x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku32x3.TabIndex = 92
        Me.lblFhyo5_3Kingaku32x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku32x1
        '
        Me.lblFhyo5_3Kingaku32x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku32x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku32x1.Location = New System.Drawing.Point(2, 459)
        Me.lblFhyo5_3Kingaku32x1.Name = "lblFhyo5_3Kingaku32x1"
        Me.lblFhyo5_3Kingaku32x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku32x1.TabIndex = 90
        Me.lblFhyo5_3Kingaku32x1.Text = "第三種事業及び第五種事業"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine96.Location = New System.Drawing.Point(0, 411)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine96.TabIndex = 780
        Me.JalnorexLine96.TabStop = False
        '
        'txtFhyo5_3Kingaku32C
        '
        Me.txtFhyo5_3Kingaku32C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku32C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku32C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku32C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku32C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku32C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku32C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku32C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku32C.Location = New System.Drawing.Point(675, 461)
        Me.txtFhyo5_3Kingaku32C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku32C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku32C.Name = "txtFhyo5_3Kingaku32C"
        Me.txtFhyo5_3Kingaku32C.ReadOnly = True
        Me.txtFhyo5_3Kingaku32C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku32C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku32C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku32C.TabIndex = 142
        Me.txtFhyo5_3Kingaku32C.TabStop = False
        Me.txtFhyo5_3Kingaku32C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku32C.Value = Nothing
        '
        'txtFhyo5_3Kingaku31B
        '
        Me.txtFhyo5_3Kingaku31B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku31B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku31B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku31B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku31B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku31B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku31B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku31B.Location = New System.Drawing.Point(520, 420)
        Me.txtFhyo5_3Kingaku31B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku31B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku31B.Name = "txtFhyo5_3Kingaku31B"
        Me.txtFhyo5_3Kingaku31B.ReadOnly = True
        Me.txtFhyo5_3Kingaku31B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku31B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku31B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku31B.TabIndex = 137
        Me.txtFhyo5_3Kingaku31B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku31B.Value = Nothing
        '
        'txtFhyo5_3Kingaku31A
        '
        Me.txtFhyo5_3Kingaku31A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku31A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku31A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku31A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku31A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku31A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku31A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku31A.Location = New System.Drawing.Point(365, 420)
        Me.txtFhyo5_3Kingaku31A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku31A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku31A.Name = "txtFhyo5_3Kingaku31A"
        Me.txtFhyo5_3Kingaku31A.ReadOnly = True
        Me.txtFhyo5_3Kingaku31A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku31A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku31A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku31A.TabIndex = 136
        Me.txtFhyo5_3Kingaku31A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku31A.Value = Nothing
        '
        'lblFhyo5_3Kingaku31No
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku31No.Appearance = Appearance54
        Me.lblFhyo5_3Kingaku31No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku31No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku31No.Location = New System.Drawing.Point(338, 412)
        Me.lblFhyo5_3Kingaku31No.Name = "lblFhyo5_3Kingaku31No"
        Me.lblFhyo5_3Kingaku31No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku31No.TabIndex = 85
        Me.lblFhyo5_3Kingaku31No.Text = "31"
        '
        'lblFhyo5_3Kingaku31x2
        '
        Me.lblFhyo5_3Kingaku31x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku31x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku31x2.Location = New System.Drawing.Point(15, 434)
        Me.lblFhyo5_3Kingaku31x2.Name = "lblFhyo5_3Kingaku31x2"
        Me.lblFhyo5_3Kingaku31x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku31x2.TabIndex = 81
        Me.lblFhyo5_3Kingaku31x2.Text = "(⑨C+⑩C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku31x4
        '
        Me.lblFhyo5_3Kingaku31x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku31x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku31x4.Location = New System.Drawing.Point(188, 418)
        Me.lblFhyo5_3Kingaku31x4.Name = "lblFhyo5_3Kingaku31x4"
        Me.lblFhyo5_3Kingaku31x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku31x4.TabIndex = 83
        Me.lblFhyo5_3Kingaku31x4.Text = "⑯×70%＋(⑬－⑯)×60%"
        '
        'lblFhyo5_3Kingaku31x5
        '
        Me.lblFhyo5_3Kingaku31x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku31x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku31x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku31x5.Location = New System.Drawing.Point(186, 435)
        Me.lblFhyo5_3Kingaku31x5.Name = "lblFhyo5_3Kingaku31x5"
        Me.lblFhyo5_3Kingaku31x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku31x5.TabIndex = 84
        Me.lblFhyo5_3Kingaku31x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku31x3
        '
        Me.lblFhyo5_3Kingaku31x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku31x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku31x3.Location = New System.Drawing.Point(161, 429)
        Me.lblFhyo5_3Kingaku31x3.Name = "lblFhyo5_3Kingaku31x3"
        Me.lblFhyo5_3Kingaku31x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku31x3.TabIndex = 82
        Me.lblFhyo5_3Kingaku31x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku31x1
        '
        Me.lblFhyo5_3Kingaku31x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku31x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku31x1.Location = New System.Drawing.Point(2, 418)
        Me.lblFhyo5_3Kingaku31x1.Name = "lblFhyo5_3Kingaku31x1"
        Me.lblFhyo5_3Kingaku31x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku31x1.TabIndex = 80
        Me.lblFhyo5_3Kingaku31x1.Text = "第三種事業及び第四種事業"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine95.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine95.TabIndex = 769
        Me.JalnorexLine95.TabStop = False
        '
        'txtFhyo5_3Kingaku31C
        '
        Me.txtFhyo5_3Kingaku31C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku31C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku31C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku31C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku31C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku31C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku31C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku31C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku31C.Location = New System.Drawing.Point(675, 420)
        Me.txtFhyo5_3Kingaku31C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku31C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku31C.Name = "txtFhyo5_3Kingaku31C"
        Me.txtFhyo5_3Kingaku31C.ReadOnly = True
        Me.txtFhyo5_3Kingaku31C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku31C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku31C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku31C.TabIndex = 138
        Me.txtFhyo5_3Kingaku31C.TabStop = False
        Me.txtFhyo5_3Kingaku31C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku31C.Value = Nothing
        '
        'txtFhyo5_3Kingaku29B
        '
        Me.txtFhyo5_3Kingaku29B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku29B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku29B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku29B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku29B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku29B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku29B.Location = New System.Drawing.Point(520, 337)
        Me.txtFhyo5_3Kingaku29B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku29B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku29B.Name = "txtFhyo5_3Kingaku29B"
        Me.txtFhyo5_3Kingaku29B.ReadOnly = True
        Me.txtFhyo5_3Kingaku29B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku29B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku29B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku29B.TabIndex = 129
        Me.txtFhyo5_3Kingaku29B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku29B.Value = Nothing
        '
        'txtFhyo5_3Kingaku29A
        '
        Me.txtFhyo5_3Kingaku29A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku29A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku29A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku29A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku29A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku29A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku29A.Location = New System.Drawing.Point(365, 337)
        Me.txtFhyo5_3Kingaku29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku29A.Name = "txtFhyo5_3Kingaku29A"
        Me.txtFhyo5_3Kingaku29A.ReadOnly = True
        Me.txtFhyo5_3Kingaku29A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku29A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku29A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku29A.TabIndex = 128
        Me.txtFhyo5_3Kingaku29A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku29A.Value = Nothing
        '
        'lblFhyo5_3Kingaku29No
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku29No.Appearance = Appearance55
        Me.lblFhyo5_3Kingaku29No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku29No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku29No.Location = New System.Drawing.Point(338, 330)
        Me.lblFhyo5_3Kingaku29No.Name = "lblFhyo5_3Kingaku29No"
        Me.lblFhyo5_3Kingaku29No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku29No.TabIndex = 75
        Me.lblFhyo5_3Kingaku29No.Text = "29"
        '
        'lblFhyo5_3Kingaku29x2
        '
        Me.lblFhyo5_3Kingaku29x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku29x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku29x2.Location = New System.Drawing.Point(15, 352)
        Me.lblFhyo5_3Kingaku29x2.Name = "lblFhyo5_3Kingaku29x2"
        Me.lblFhyo5_3Kingaku29x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku29x2.TabIndex = 71
        Me.lblFhyo5_3Kingaku29x2.Text = "(⑧C+⑪C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku29x4
        '
        Me.lblFhyo5_3Kingaku29x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku29x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku29x4.Location = New System.Drawing.Point(188, 336)
        Me.lblFhyo5_3Kingaku29x4.Name = "lblFhyo5_3Kingaku29x4"
        Me.lblFhyo5_3Kingaku29x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku29x4.TabIndex = 73
        Me.lblFhyo5_3Kingaku29x4.Text = "⑮×80%＋(⑬－⑮)×50%"
        '
        'lblFhyo5_3Kingaku29x5
        '
        Me.lblFhyo5_3Kingaku29x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku29x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku29x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku29x5.Location = New System.Drawing.Point(186, 353)
        Me.lblFhyo5_3Kingaku29x5.Name = "lblFhyo5_3Kingaku29x5"
        Me.lblFhyo5_3Kingaku29x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku29x5.TabIndex = 74
        Me.lblFhyo5_3Kingaku29x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku29x3
        '
        Me.lblFhyo5_3Kingaku29x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku29x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku29x3.Location = New System.Drawing.Point(161, 347)
        Me.lblFhyo5_3Kingaku29x3.Name = "lblFhyo5_3Kingaku29x3"
        Me.lblFhyo5_3Kingaku29x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku29x3.TabIndex = 72
        Me.lblFhyo5_3Kingaku29x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku29x1
        '
        Me.lblFhyo5_3Kingaku29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku29x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku29x1.Location = New System.Drawing.Point(2, 336)
        Me.lblFhyo5_3Kingaku29x1.Name = "lblFhyo5_3Kingaku29x1"
        Me.lblFhyo5_3Kingaku29x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku29x1.TabIndex = 70
        Me.lblFhyo5_3Kingaku29x1.Text = "第二種事業及び第五種事業"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine94.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine94.TabIndex = 758
        Me.JalnorexLine94.TabStop = False
        '
        'txtFhyo5_3Kingaku29C
        '
        Me.txtFhyo5_3Kingaku29C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku29C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku29C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku29C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku29C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku29C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku29C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku29C.Location = New System.Drawing.Point(675, 337)
        Me.txtFhyo5_3Kingaku29C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku29C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku29C.Name = "txtFhyo5_3Kingaku29C"
        Me.txtFhyo5_3Kingaku29C.ReadOnly = True
        Me.txtFhyo5_3Kingaku29C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku29C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku29C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku29C.TabIndex = 130
        Me.txtFhyo5_3Kingaku29C.TabStop = False
        Me.txtFhyo5_3Kingaku29C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku29C.Value = Nothing
        '
        'txtFhyo5_3Kingaku28B
        '
        Me.txtFhyo5_3Kingaku28B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku28B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku28B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku28B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku28B.Location = New System.Drawing.Point(520, 296)
        Me.txtFhyo5_3Kingaku28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku28B.Name = "txtFhyo5_3Kingaku28B"
        Me.txtFhyo5_3Kingaku28B.ReadOnly = True
        Me.txtFhyo5_3Kingaku28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku28B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku28B.TabIndex = 125
        Me.txtFhyo5_3Kingaku28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku28B.Value = Nothing
        '
        'txtFhyo5_3Kingaku28A
        '
        Me.txtFhyo5_3Kingaku28A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku28A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtFhyo5_3Kingaku28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku28A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku28A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku28A.Location = New System.Drawing.Point(365, 296)
        Me.txtFhyo5_3Kingaku28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku28A.Name = "txtFhyo5_3Kingaku28A"
        Me.txtFhyo5_3Kingaku28A.ReadOnly = True
        Me.txtFhyo5_3Kingaku28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku28A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku28A.TabIndex = 124
        Me.txtFhyo5_3Kingaku28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku28A.Value = Nothing
        '
        'lblFhyo5_3Kingaku28No
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku28No.Appearance = Appearance56
        Me.lblFhyo5_3Kingaku28No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku28No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku28No.Location = New System.Drawing.Point(338, 289)
        Me.lblFhyo5_3Kingaku28No.Name = "lblFhyo5_3Kingaku28No"
        Me.lblFhyo5_3Kingaku28No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku28No.TabIndex = 65
        Me.lblFhyo5_3Kingaku28No.Text = "28"
        '
        'lblFhyo5_3Kingaku28x2
        '
        Me.lblFhyo5_3Kingaku28x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku28x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku28x2.Location = New System.Drawing.Point(15, 311)
        Me.lblFhyo5_3Kingaku28x2.Name = "lblFhyo5_3Kingaku28x2"
        Me.lblFhyo5_3Kingaku28x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku28x2.TabIndex = 61
        Me.lblFhyo5_3Kingaku28x2.Text = "(⑧C+⑩C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku28x4
        '
        Me.lblFhyo5_3Kingaku28x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku28x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku28x4.Location = New System.Drawing.Point(188, 295)
        Me.lblFhyo5_3Kingaku28x4.Name = "lblFhyo5_3Kingaku28x4"
    End Sub

End Class
