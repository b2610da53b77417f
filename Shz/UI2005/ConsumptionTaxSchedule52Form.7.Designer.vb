Partial Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_2Kingaku28A
        '
        Me.txtFhyo5_2Kingaku28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28A.Name = "txtFhyo5_2Kingaku28A"
        Me.txtFhyo5_2Kingaku28A.ReadOnly = True
        Me.txtFhyo5_2Kingaku28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28A.TabIndex = 119
        Me.txtFhyo5_2Kingaku28A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku28A.Value = Nothing
        '
        'lblKomokuBango28
        '
        Appearance257.TextHAlignAsString = "Center"
        Appearance257.TextVAlignAsString = "Middle"
        Me.lblKomokuBango28.Appearance = Appearance257
        Me.lblKomokuBango28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango28.Location = New System.Drawing.Point(312, 289)
        Me.lblKomokuBango28.Name = "lblKomokuBango28"
        Me.lblKomokuBango28.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango28.TabIndex = 65
        Me.lblKomokuBango28.Text = "28"
        '
        'lblFhyo5_2Kingaku28x2
        '
        Me.lblFhyo5_2Kingaku28x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x2.Location = New System.Drawing.Point(2, 311)
        Me.lblFhyo5_2Kingaku28x2.Name = "lblFhyo5_2Kingaku28x2"
        Me.lblFhyo5_2Kingaku28x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku28x2.TabIndex = 61
        Me.lblFhyo5_2Kingaku28x2.Text = "(⑧D+⑩D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku28x4
        '
        Me.lblFhyo5_2Kingaku28x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku28x4.Location = New System.Drawing.Point(162, 295)
        Me.lblFhyo5_2Kingaku28x4.Name = "lblFhyo5_2Kingaku28x4"
        Me.lblFhyo5_2Kingaku28x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku28x4.TabIndex = 63
        Me.lblFhyo5_2Kingaku28x4.Text = "⑮×80%＋(⑬－⑮)×60%"
        '
        'lblFhyo5_2Kingaku28x5
        '
        Me.lblFhyo5_2Kingaku28x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku28x5.Location = New System.Drawing.Point(160, 313)
        Me.lblFhyo5_2Kingaku28x5.Name = "lblFhyo5_2Kingaku28x5"
        Me.lblFhyo5_2Kingaku28x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku28x5.TabIndex = 64
        Me.lblFhyo5_2Kingaku28x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku28x3
        '
        Me.lblFhyo5_2Kingaku28x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x3.Location = New System.Drawing.Point(135, 306)
        Me.lblFhyo5_2Kingaku28x3.Name = "lblFhyo5_2Kingaku28x3"
        Me.lblFhyo5_2Kingaku28x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku28x3.TabIndex = 62
        Me.lblFhyo5_2Kingaku28x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku28x1
        '
        Me.lblFhyo5_2Kingaku28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x1.Location = New System.Drawing.Point(2, 295)
        Me.lblFhyo5_2Kingaku28x1.Name = "lblFhyo5_2Kingaku28x1"
        Me.lblFhyo5_2Kingaku28x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku28x1.TabIndex = 60
        Me.lblFhyo5_2Kingaku28x1.Text = "第二種及び第四種事業"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 288)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine93.TabIndex = 747
        Me.JalnorexLine93.TabStop = False
        '
        'txtFhyo5_2Kingaku28D
        '
        Me.txtFhyo5_2Kingaku28D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku28D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28D.Location = New System.Drawing.Point(762, 296)
        Me.txtFhyo5_2Kingaku28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28D.Name = "txtFhyo5_2Kingaku28D"
        Me.txtFhyo5_2Kingaku28D.ReadOnly = True
        Me.txtFhyo5_2Kingaku28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28D.TabIndex = 122
        Me.txtFhyo5_2Kingaku28D.TabStop = False
        Me.txtFhyo5_2Kingaku28D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku28D.Value = Nothing
        '
        'txtFhyo5_2Kingaku27C
        '
        Me.txtFhyo5_2Kingaku27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27C.Location = New System.Drawing.Point(619, 255)
        Me.txtFhyo5_2Kingaku27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27C.Name = "txtFhyo5_2Kingaku27C"
        Me.txtFhyo5_2Kingaku27C.ReadOnly = True
        Me.txtFhyo5_2Kingaku27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27C.TabIndex = 117
        Me.txtFhyo5_2Kingaku27C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku27C.Value = Nothing
        '
        'txtFhyo5_2Kingaku27B
        '
        Me.txtFhyo5_2Kingaku27B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27B.Location = New System.Drawing.Point(476, 255)
        Me.txtFhyo5_2Kingaku27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27B.Name = "txtFhyo5_2Kingaku27B"
        Me.txtFhyo5_2Kingaku27B.ReadOnly = True
        Me.txtFhyo5_2Kingaku27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27B.TabIndex = 116
        Me.txtFhyo5_2Kingaku27B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku27B.Value = Nothing
        '
        'txtFhyo5_2Kingaku27A
        '
        Me.txtFhyo5_2Kingaku27A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27A.Location = New System.Drawing.Point(333, 255)
        Me.txtFhyo5_2Kingaku27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27A.Name = "txtFhyo5_2Kingaku27A"
        Me.txtFhyo5_2Kingaku27A.ReadOnly = True
        Me.txtFhyo5_2Kingaku27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27A.TabIndex = 115
        Me.txtFhyo5_2Kingaku27A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku27A.Value = Nothing
        '
        'lblKomokuBango27
        '
        Appearance258.TextHAlignAsString = "Center"
        Appearance258.TextVAlignAsString = "Middle"
        Me.lblKomokuBango27.Appearance = Appearance258
        Me.lblKomokuBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango27.Location = New System.Drawing.Point(312, 249)
        Me.lblKomokuBango27.Name = "lblKomokuBango27"
        Me.lblKomokuBango27.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango27.TabIndex = 56
        Me.lblKomokuBango27.Text = "27"
        '
        'lblFhyo5_2Kingaku27x2
        '
        Me.lblFhyo5_2Kingaku27x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x2.Location = New System.Drawing.Point(2, 270)
        Me.lblFhyo5_2Kingaku27x2.Name = "lblFhyo5_2Kingaku27x2"
        Me.lblFhyo5_2Kingaku27x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku27x2.TabIndex = 51
        Me.lblFhyo5_2Kingaku27x2.Text = "(⑧D+⑨D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku27x4
        '
        Me.lblFhyo5_2Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku27x4.Location = New System.Drawing.Point(162, 254)
        Me.lblFhyo5_2Kingaku27x4.Name = "lblFhyo5_2Kingaku27x4"
        Me.lblFhyo5_2Kingaku27x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku27x4.TabIndex = 53
        Me.lblFhyo5_2Kingaku27x4.Text = "⑮×80%＋(⑬－⑮)×70%"
        '
        'lblFhyo5_2Kingaku27x5
        '
        Me.lblFhyo5_2Kingaku27x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku27x5.Location = New System.Drawing.Point(160, 273)
        Me.lblFhyo5_2Kingaku27x5.Name = "lblFhyo5_2Kingaku27x5"
        Me.lblFhyo5_2Kingaku27x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku27x5.TabIndex = 54
        Me.lblFhyo5_2Kingaku27x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku27x3
        '
        Me.lblFhyo5_2Kingaku27x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x3.Location = New System.Drawing.Point(135, 265)
        Me.lblFhyo5_2Kingaku27x3.Name = "lblFhyo5_2Kingaku27x3"
        Me.lblFhyo5_2Kingaku27x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku27x3.TabIndex = 52
        Me.lblFhyo5_2Kingaku27x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku27x1
        '
        Me.lblFhyo5_2Kingaku27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x1.Location = New System.Drawing.Point(2, 254)
        Me.lblFhyo5_2Kingaku27x1.Name = "lblFhyo5_2Kingaku27x1"
        Me.lblFhyo5_2Kingaku27x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku27x1.TabIndex = 50
        Me.lblFhyo5_2Kingaku27x1.Text = "第二種及び第三種事業"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 247)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine88.TabIndex = 736
        Me.JalnorexLine88.TabStop = False
        '
        'txtFhyo5_2Kingaku27D
        '
        Me.txtFhyo5_2Kingaku27D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku27D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27D.Location = New System.Drawing.Point(762, 255)
        Me.txtFhyo5_2Kingaku27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27D.Name = "txtFhyo5_2Kingaku27D"
        Me.txtFhyo5_2Kingaku27D.ReadOnly = True
        Me.txtFhyo5_2Kingaku27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27D.TabIndex = 118
        Me.txtFhyo5_2Kingaku27D.TabStop = False
        Me.txtFhyo5_2Kingaku27D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku27D.Value = Nothing
        '
        'txtFhyo5_2Kingaku25C
        '
        Me.txtFhyo5_2Kingaku25C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku25C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25C.Location = New System.Drawing.Point(619, 173)
        Me.txtFhyo5_2Kingaku25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25C.Name = "txtFhyo5_2Kingaku25C"
        Me.txtFhyo5_2Kingaku25C.ReadOnly = True
        Me.txtFhyo5_2Kingaku25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku25C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25C.TabIndex = 109
        Me.txtFhyo5_2Kingaku25C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku25C.Value = Nothing
        '
        'txtFhyo5_2Kingaku25B
        '
        Me.txtFhyo5_2Kingaku25B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25B.Location = New System.Drawing.Point(476, 173)
        Me.txtFhyo5_2Kingaku25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25B.Name = "txtFhyo5_2Kingaku25B"
        Me.txtFhyo5_2Kingaku25B.ReadOnly = True
        Me.txtFhyo5_2Kingaku25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku25B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25B.TabIndex = 108
        Me.txtFhyo5_2Kingaku25B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku25B.Value = Nothing
        '
        'txtFhyo5_2Kingaku25A
        '
        Me.txtFhyo5_2Kingaku25A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25A.Location = New System.Drawing.Point(333, 173)
        Me.txtFhyo5_2Kingaku25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25A.Name = "txtFhyo5_2Kingaku25A"
        Me.txtFhyo5_2Kingaku25A.ReadOnly = True
        Me.txtFhyo5_2Kingaku25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku25A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25A.TabIndex = 107
        Me.txtFhyo5_2Kingaku25A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku25A.Value = Nothing
        '
        'lblKomokuBango25
        '
        Appearance259.TextHAlignAsString = "Center"
        Appearance259.TextVAlignAsString = "Middle"
        Me.lblKomokuBango25.Appearance = Appearance259
        Me.lblKomokuBango25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango25.Location = New System.Drawing.Point(312, 166)
        Me.lblKomokuBango25.Name = "lblKomokuBango25"
        Me.lblKomokuBango25.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango25.TabIndex = 45
        Me.lblKomokuBango25.Text = "25"
        '
        'lblFhyo5_2Kingaku25x2
        '
        Me.lblFhyo5_2Kingaku25x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x2.Location = New System.Drawing.Point(2, 188)
        Me.lblFhyo5_2Kingaku25x2.Name = "lblFhyo5_2Kingaku25x2"
        Me.lblFhyo5_2Kingaku25x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku25x2.TabIndex = 41
        Me.lblFhyo5_2Kingaku25x2.Text = "(⑦D+⑪D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku25x4
        '
        Me.lblFhyo5_2Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku25x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku25x4.Location = New System.Drawing.Point(162, 171)
        Me.lblFhyo5_2Kingaku25x4.Name = "lblFhyo5_2Kingaku25x4"
        Me.lblFhyo5_2Kingaku25x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku25x4.TabIndex = 43
        Me.lblFhyo5_2Kingaku25x4.Text = "⑭×90%＋(⑬－⑭)×50%"
        '
        'lblFhyo5_2Kingaku25x5
        '
        Me.lblFhyo5_2Kingaku25x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku25x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku25x5.Location = New System.Drawing.Point(160, 190)
        Me.lblFhyo5_2Kingaku25x5.Name = "lblFhyo5_2Kingaku25x5"
        Me.lblFhyo5_2Kingaku25x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku25x5.TabIndex = 44
        Me.lblFhyo5_2Kingaku25x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku25x3
        '
        Me.lblFhyo5_2Kingaku25x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku25x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x3.Location = New System.Drawing.Point(135, 183)
        Me.lblFhyo5_2Kingaku25x3.Name = "lblFhyo5_2Kingaku25x3"
        Me.lblFhyo5_2Kingaku25x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku25x3.TabIndex = 42
        Me.lblFhyo5_2Kingaku25x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku25x1
        '
        Me.lblFhyo5_2Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x1.Location = New System.Drawing.Point(2, 172)
        Me.lblFhyo5_2Kingaku25x1.Name = "lblFhyo5_2Kingaku25x1"
        Me.lblFhyo5_2Kingaku25x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku25x1.TabIndex = 40
        Me.lblFhyo5_2Kingaku25x1.Text = "第一種及び第五種事業"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine87.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine87.TabIndex = 725
        Me.JalnorexLine87.TabStop = False
        '
        'txtFhyo5_2Kingaku25D
        '
        Me.txtFhyo5_2Kingaku25D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku25D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku25D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku25D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub
End Class
