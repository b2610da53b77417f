Partial Class frmShz8PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku26A
        '
        Me.txtFhyo5_2Kingaku26A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku26A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26A.Location = New System.Drawing.Point(333, 296)
        Me.txtFhyo5_2Kingaku26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26A.Name = "txtFhyo5_2Kingaku26A"
        Me.txtFhyo5_2Kingaku26A.ReadOnly = True
        Me.txtFhyo5_2Kingaku26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku26A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26A.TabIndex = 110
        Me.txtFhyo5_2Kingaku26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26A.Value = Nothing
        '
        'lblKomokuBango26
        '
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblKomokuBango26.Appearance = Appearance116
        Me.lblKomokuBango26.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKomokuBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango26.Location = New System.Drawing.Point(312, 289)
        Me.lblKomokuBango26.Name = "lblKomokuBango26"
        Me.lblKomokuBango26.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango26.TabIndex = 75
        Me.lblKomokuBango26.Text = "26"
        '
        'lblFhyo5_2Kingaku26x2
        '
        Me.lblFhyo5_2Kingaku26x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku26x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x2.Location = New System.Drawing.Point(2, 310)
        Me.lblFhyo5_2Kingaku26x2.Name = "lblFhyo5_2Kingaku26x2"
        Me.lblFhyo5_2Kingaku26x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku26x2.TabIndex = 71
        Me.lblFhyo5_2Kingaku26x2.Text = "(⑧D+⑪D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku26x4
        '
        Me.lblFhyo5_2Kingaku26x4.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku26x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku26x4.Location = New System.Drawing.Point(162, 295)
        Me.lblFhyo5_2Kingaku26x4.Name = "lblFhyo5_2Kingaku26x4"
        Me.lblFhyo5_2Kingaku26x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku26x4.TabIndex = 73
        Me.lblFhyo5_2Kingaku26x4.Text = "⑭×80%＋(⑫－⑭)×50%"
        '
        'lblFhyo5_2Kingaku26x5
        '
        Me.lblFhyo5_2Kingaku26x5.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku26x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku26x5.Location = New System.Drawing.Point(160, 312)
        Me.lblFhyo5_2Kingaku26x5.Name = "lblFhyo5_2Kingaku26x5"
        Me.lblFhyo5_2Kingaku26x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku26x5.TabIndex = 74
        Me.lblFhyo5_2Kingaku26x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku26x3
        '
        Me.lblFhyo5_2Kingaku26x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku26x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x3.Location = New System.Drawing.Point(135, 306)
        Me.lblFhyo5_2Kingaku26x3.Name = "lblFhyo5_2Kingaku26x3"
        Me.lblFhyo5_2Kingaku26x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku26x3.TabIndex = 72
        Me.lblFhyo5_2Kingaku26x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku26x1
        '
        Me.lblFhyo5_2Kingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x1.Location = New System.Drawing.Point(2, 294)
        Me.lblFhyo5_2Kingaku26x1.Name = "lblFhyo5_2Kingaku26x1"
        Me.lblFhyo5_2Kingaku26x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku26x1.TabIndex = 70
        Me.lblFhyo5_2Kingaku26x1.Text = "第二種及び第五種事業"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine94.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine94.TabIndex = 758
        Me.JalnorexLine94.TabStop = False
        '
        'txtFhyo5_2Kingaku26D
        '
        Me.txtFhyo5_2Kingaku26D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku26D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26D.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku26D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku26D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku26D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26D.Location = New System.Drawing.Point(762, 296)
        Me.txtFhyo5_2Kingaku26D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26D.Name = "txtFhyo5_2Kingaku26D"
        Me.txtFhyo5_2Kingaku26D.ReadOnly = True
        Me.txtFhyo5_2Kingaku26D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku26D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26D.TabIndex = 113
        Me.txtFhyo5_2Kingaku26D.TabStop = False
        Me.txtFhyo5_2Kingaku26D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26D.Value = Nothing
        '
        'txtFhyo5_2Kingaku25C
        '
        Me.txtFhyo5_2Kingaku25C.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25C.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku25C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25C.Location = New System.Drawing.Point(619, 255)
        Me.txtFhyo5_2Kingaku25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25C.Name = "txtFhyo5_2Kingaku25C"
        Me.txtFhyo5_2Kingaku25C.ReadOnly = True
        Me.txtFhyo5_2Kingaku25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku25C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25C.TabIndex = 108
        Me.txtFhyo5_2Kingaku25C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku25C.Value = Nothing
        '
        'txtFhyo5_2Kingaku25B
        '
        Me.txtFhyo5_2Kingaku25B.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25B.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25B.Location = New System.Drawing.Point(476, 255)
        Me.txtFhyo5_2Kingaku25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25B.Name = "txtFhyo5_2Kingaku25B"
        Me.txtFhyo5_2Kingaku25B.ReadOnly = True
        Me.txtFhyo5_2Kingaku25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku25B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25B.TabIndex = 107
        Me.txtFhyo5_2Kingaku25B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku25B.Value = Nothing
        '
        'txtFhyo5_2Kingaku25A
        '
        Me.txtFhyo5_2Kingaku25A.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25A.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25A.Location = New System.Drawing.Point(333, 255)
        Me.txtFhyo5_2Kingaku25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25A.Name = "txtFhyo5_2Kingaku25A"
        Me.txtFhyo5_2Kingaku25A.ReadOnly = True
        Me.txtFhyo5_2Kingaku25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku25A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25A.TabIndex = 106
        Me.txtFhyo5_2Kingaku25A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku25A.Value = Nothing
        '
        'lblKomokuBango25
        '
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblKomokuBango25.Appearance = Appearance115
        Me.lblKomokuBango25.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKomokuBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango25.Location = New System.Drawing.Point(312, 248)
        Me.lblKomokuBango25.Name = "lblKomokuBango25"
        Me.lblKomokuBango25.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango25.TabIndex = 65
        Me.lblKomokuBango25.Text = "25"
        '
        'lblFhyo5_2Kingaku25x2
        '
        Me.lblFhyo5_2Kingaku25x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x2.Location = New System.Drawing.Point(2, 269)
        Me.lblFhyo5_2Kingaku25x2.Name = "lblFhyo5_2Kingaku25x2"
        Me.lblFhyo5_2Kingaku25x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku25x2.TabIndex = 61
        Me.lblFhyo5_2Kingaku25x2.Text = "(⑧D+⑩D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku25x4
        '
        Me.lblFhyo5_2Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku25x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku25x4.Location = New System.Drawing.Point(162, 254)
        Me.lblFhyo5_2Kingaku25x4.Name = "lblFhyo5_2Kingaku25x4"
        Me.lblFhyo5_2Kingaku25x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku25x4.TabIndex = 63
        Me.lblFhyo5_2Kingaku25x4.Text = "⑭×80%＋(⑫－⑭)×60%"
        '
        'lblFhyo5_2Kingaku25x5
        '
        Me.lblFhyo5_2Kingaku25x5.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku25x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku25x5.Location = New System.Drawing.Point(160, 272)
        Me.lblFhyo5_2Kingaku25x5.Name = "lblFhyo5_2Kingaku25x5"
        Me.lblFhyo5_2Kingaku25x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku25x5.TabIndex = 64
        Me.lblFhyo5_2Kingaku25x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku25x3
        '
        Me.lblFhyo5_2Kingaku25x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku25x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x3.Location = New System.Drawing.Point(135, 265)
        Me.lblFhyo5_2Kingaku25x3.Name = "lblFhyo5_2Kingaku25x3"
        Me.lblFhyo5_2Kingaku25x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku25x3.TabIndex = 62
        Me.lblFhyo5_2Kingaku25x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku25x1
        '
        Me.lblFhyo5_2Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x1.Location = New System.Drawing.Point(2, 253)
        Me.lblFhyo5_2Kingaku25x1.Name = "lblFhyo5_2Kingaku25x1"
        Me.lblFhyo5_2Kingaku25x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku25x1.TabIndex = 60
        Me.lblFhyo5_2Kingaku25x1.Text = "第二種及び第四種事業"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 288)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine93.TabIndex = 747
        Me.JalnorexLine93.TabStop = False
        '
        'txtFhyo5_2Kingaku25D
        '
        Me.txtFhyo5_2Kingaku25D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku25D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25D.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku25D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku25D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25D.Location = New System.Drawing.Point(762, 255)
        Me.txtFhyo5_2Kingaku25D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25D.Name = "txtFhyo5_2Kingaku25D"
        Me.txtFhyo5_2Kingaku25D.ReadOnly = True
        Me.txtFhyo5_2Kingaku25D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku25D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25D.TabIndex = 109
        Me.txtFhyo5_2Kingaku25D.TabStop = False
        Me.txtFhyo5_2Kingaku25D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku25D.Value = Nothing
        '
        'txtFhyo5_2Kingaku24C
        '
        Me.txtFhyo5_2Kingaku24C.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku24C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24C.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku24C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24C.Location = New System.Drawing.Point(619, 214)
        Me.txtFhyo5_2Kingaku24C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24C.Name = "txtFhyo5_2Kingaku24C"
        Me.txtFhyo5_2Kingaku24C.ReadOnly = True
        Me.txtFhyo5_2Kingaku24C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku24C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24C.TabIndex = 104
        Me.txtFhyo5_2Kingaku24C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku24C.Value = Nothing
        '
        'txtFhyo5_2Kingaku24B
        '
        Me.txtFhyo5_2Kingaku24B.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku24B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24B.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku24B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24B.Location = New System.Drawing.Point(476, 214)
        Me.txtFhyo5_2Kingaku24B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24B.Name = "txtFhyo5_2Kingaku24B"
        Me.txtFhyo5_2Kingaku24B.ReadOnly = True
        Me.txtFhyo5_2Kingaku24B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku24B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24B.TabIndex = 103
        Me.txtFhyo5_2Kingaku24B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku24B.Value = Nothing
        '
        'txtFhyo5_2Kingaku24A
        '
        Me.txtFhyo5_2Kingaku24A.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24A.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku24A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24A.Location = New System.Drawing.Point(333, 214)
        Me.txtFhyo5_2Kingaku24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24A.Name = "txtFhyo5_2Kingaku24A"
        Me.txtFhyo5_2Kingaku24A.ReadOnly = True
        Me.txtFhyo5_2Kingaku24A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku24A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24A.TabIndex = 102
        Me.txtFhyo5_2Kingaku24A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku24A.Value = Nothing
        '
        'lblKomokuBango24
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblKomokuBango24.Appearance = Appearance117
        Me.lblKomokuBango24.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKomokuBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango24.Location = New System.Drawing.Point(312, 208)
        Me.lblKomokuBango24.Name = "lblKomokuBango24"
        Me.lblKomokuBango24.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango24.TabIndex = 56
        Me.lblKomokuBango24.Text = "24"
        '
        'lblFhyo5_2Kingaku24x2
        '
        Me.lblFhyo5_2Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x2.Location = New System.Drawing.Point(2, 229)
        Me.lblFhyo5_2Kingaku24x2.Name = "lblFhyo5_2Kingaku24x2"
        Me.lblFhyo5_2Kingaku24x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku24x2.TabIndex = 51
        Me.lblFhyo5_2Kingaku24x2.Text = "(⑧D+⑨D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku24x4
        '
        Me.lblFhyo5_2Kingaku24x4.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku24x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku24x4.Location = New System.Drawing.Point(162, 213)
        Me.lblFhyo5_2Kingaku24x4.Name = "lblFhyo5_2Kingaku24x4"
        Me.lblFhyo5_2Kingaku24x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku24x4.TabIndex = 53
        Me.lblFhyo5_2Kingaku24x4.Text = "⑭×80%＋(⑫－⑭)×70%"
        '
        'lblFhyo5_2Kingaku24x5
        '
        Me.lblFhyo5_2Kingaku24x5.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku24x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku24x5.Location = New System.Drawing.Point(160, 232)
        Me.lblFhyo5_2Kingaku24x5.Name = "lblFhyo5_2Kingaku24x5"
        Me.lblFhyo5_2Kingaku24x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku24x5.TabIndex = 54
        Me.lblFhyo5_2Kingaku24x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku24x3
        '
        Me.lblFhyo5_2Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku24x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x3.Location = New System.Drawing.Point(135, 224)
        Me.lblFhyo5_2Kingaku24x3.Name = "lblFhyo5_2Kingaku24x3"
        Me.lblFhyo5_2Kingaku24x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku24x3.TabIndex = 52
        Me.lblFhyo5_2Kingaku24x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku24x1
        '
        Me.lblFhyo5_2Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x1.Location = New System.Drawing.Point(2, 213)
        Me.lblFhyo5_2Kingaku24x1.Name = "lblFhyo5_2Kingaku24x1"
        Me.lblFhyo5_2Kingaku24x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku24x1.TabIndex = 50
        Me.lblFhyo5_2Kingaku24x1.Text = "第二種及び第三種事業"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DashDot
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 247)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine88.TabIndex = 736
        Me.JalnorexLine88.TabStop = False
        '
        'txtFhyo5_2Kingaku24D
        '
        Me.txtFhyo5_2Kingaku24D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku24D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24D.ClearAction = GrapeCity.Win.Input.ClearAction.UndoValue
        Me.txtFhyo5_2Kingaku24D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku24D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
