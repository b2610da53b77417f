Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku25D
        '
        Me.txtFhyo5_2Kingaku25D.Location = New System.Drawing.Point(762, 173)
        Me.txtFhyo5_2Kingaku25D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25D.Name = "txtFhyo5_2Kingaku25D"
        Me.txtFhyo5_2Kingaku25D.ReadOnly = True
        Me.txtFhyo5_2Kingaku25D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku25D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25D.TabIndex = 110
        Me.txtFhyo5_2Kingaku25D.TabStop = False
        Me.txtFhyo5_2Kingaku25D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku25D.Value = Nothing
        '
        'txtFhyo5_2Kingaku24C
        '
        Me.txtFhyo5_2Kingaku24C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku24C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24C.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku24C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24C.Location = New System.Drawing.Point(619, 132)
        Me.txtFhyo5_2Kingaku24C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24C.Name = "txtFhyo5_2Kingaku24C"
        Me.txtFhyo5_2Kingaku24C.ReadOnly = True
        Me.txtFhyo5_2Kingaku24C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku24C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24C.TabIndex = 105
        Me.txtFhyo5_2Kingaku24C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku24C.Value = Nothing
        '
        'txtFhyo5_2Kingaku24B
        '
        Me.txtFhyo5_2Kingaku24B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku24B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24B.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku24B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24B.Location = New System.Drawing.Point(476, 132)
        Me.txtFhyo5_2Kingaku24B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24B.Name = "txtFhyo5_2Kingaku24B"
        Me.txtFhyo5_2Kingaku24B.ReadOnly = True
        Me.txtFhyo5_2Kingaku24B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku24B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24B.TabIndex = 104
        Me.txtFhyo5_2Kingaku24B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku24B.Value = Nothing
        '
        'txtFhyo5_2Kingaku24A
        '
        Me.txtFhyo5_2Kingaku24A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24A.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku24A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24A.Location = New System.Drawing.Point(333, 132)
        Me.txtFhyo5_2Kingaku24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24A.Name = "txtFhyo5_2Kingaku24A"
        Me.txtFhyo5_2Kingaku24A.ReadOnly = True
        Me.txtFhyo5_2Kingaku24A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku24A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24A.TabIndex = 103
        Me.txtFhyo5_2Kingaku24A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku24A.Value = Nothing
        '
        'lblKomokuBango24
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblKomokuBango24.Appearance = Appearance61
        Me.lblKomokuBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango24.Location = New System.Drawing.Point(312, 125)
        Me.lblKomokuBango24.Name = "lblKomokuBango24"
        Me.lblKomokuBango24.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango24.TabIndex = 35
        Me.lblKomokuBango24.Text = "24"
        '
        'lblFhyo5_2Kingaku24x2
        '
        Me.lblFhyo5_2Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x2.Location = New System.Drawing.Point(2, 147)
        Me.lblFhyo5_2Kingaku24x2.Name = "lblFhyo5_2Kingaku24x2"
        Me.lblFhyo5_2Kingaku24x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku24x2.TabIndex = 31
        Me.lblFhyo5_2Kingaku24x2.Text = "(⑦D+⑩D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku24x4
        '
        Me.lblFhyo5_2Kingaku24x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku24x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku24x4.Location = New System.Drawing.Point(162, 130)
        Me.lblFhyo5_2Kingaku24x4.Name = "lblFhyo5_2Kingaku24x4"
        Me.lblFhyo5_2Kingaku24x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku24x4.TabIndex = 33
        Me.lblFhyo5_2Kingaku24x4.Text = "⑭×90%＋(⑬－⑭)×60%"
        '
        'lblFhyo5_2Kingaku24x5
        '
        Me.lblFhyo5_2Kingaku24x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku24x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku24x5.Location = New System.Drawing.Point(160, 149)
        Me.lblFhyo5_2Kingaku24x5.Name = "lblFhyo5_2Kingaku24x5"
        Me.lblFhyo5_2Kingaku24x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku24x5.TabIndex = 34
        Me.lblFhyo5_2Kingaku24x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku24x3
        '
        Me.lblFhyo5_2Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku24x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x3.Location = New System.Drawing.Point(135, 142)
        Me.lblFhyo5_2Kingaku24x3.Name = "lblFhyo5_2Kingaku24x3"
        Me.lblFhyo5_2Kingaku24x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku24x3.TabIndex = 32
        Me.lblFhyo5_2Kingaku24x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku24x1
        '
        Me.lblFhyo5_2Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku24x1.Location = New System.Drawing.Point(2, 130)
        Me.lblFhyo5_2Kingaku24x1.Name = "lblFhyo5_2Kingaku24x1"
        Me.lblFhyo5_2Kingaku24x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku24x1.TabIndex = 30
        Me.lblFhyo5_2Kingaku24x1.Text = "第一種及び第四種事業"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine86.Location = New System.Drawing.Point(0, 165)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine86.TabIndex = 714
        Me.JalnorexLine86.TabStop = False
        '
        'txtFhyo5_2Kingaku24D
        '
        Me.txtFhyo5_2Kingaku24D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku24D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku24D.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku24D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku24D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24D.Location = New System.Drawing.Point(762, 132)
        Me.txtFhyo5_2Kingaku24D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24D.Name = "txtFhyo5_2Kingaku24D"
        Me.txtFhyo5_2Kingaku24D.ReadOnly = True
        Me.txtFhyo5_2Kingaku24D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku24D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24D.TabIndex = 106
        Me.txtFhyo5_2Kingaku24D.TabStop = False
        Me.txtFhyo5_2Kingaku24D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku24D.Value = Nothing
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 124)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine85.TabIndex = 712
        Me.JalnorexLine85.TabStop = False
        '
        'txtFhyo5_2Kingaku23C
        '
        Me.txtFhyo5_2Kingaku23C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku23C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23C.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku23C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23C.Location = New System.Drawing.Point(619, 91)
        Me.txtFhyo5_2Kingaku23C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23C.Name = "txtFhyo5_2Kingaku23C"
        Me.txtFhyo5_2Kingaku23C.ReadOnly = True
        Me.txtFhyo5_2Kingaku23C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23C.TabIndex = 101
        Me.txtFhyo5_2Kingaku23C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku23C.Value = Nothing
        '
        'txtFhyo5_2Kingaku23B
        '
        Me.txtFhyo5_2Kingaku23B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23B.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23B.Location = New System.Drawing.Point(476, 91)
        Me.txtFhyo5_2Kingaku23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23B.Name = "txtFhyo5_2Kingaku23B"
        Me.txtFhyo5_2Kingaku23B.ReadOnly = True
        Me.txtFhyo5_2Kingaku23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23B.TabIndex = 100
        Me.txtFhyo5_2Kingaku23B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku23B.Value = Nothing
        '
        'txtFhyo5_2Kingaku23A
        '
        Me.txtFhyo5_2Kingaku23A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23A.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23A.Location = New System.Drawing.Point(333, 91)
        Me.txtFhyo5_2Kingaku23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23A.Name = "txtFhyo5_2Kingaku23A"
        Me.txtFhyo5_2Kingaku23A.ReadOnly = True
        Me.txtFhyo5_2Kingaku23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23A.TabIndex = 99
        Me.txtFhyo5_2Kingaku23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku23A.Value = Nothing
        '
        'txtFhyo5_2Kingaku23D
        '
        Me.txtFhyo5_2Kingaku23D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku23D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23D.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku23D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku23D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23D.Location = New System.Drawing.Point(762, 91)
        Me.txtFhyo5_2Kingaku23D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23D.Name = "txtFhyo5_2Kingaku23D"
        Me.txtFhyo5_2Kingaku23D.ReadOnly = True
        Me.txtFhyo5_2Kingaku23D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23D.TabIndex = 102
        Me.txtFhyo5_2Kingaku23D.TabStop = False
        Me.txtFhyo5_2Kingaku23D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku23D.Value = Nothing
        '
        'lblKomokuBango23
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKomokuBango23.Appearance = Appearance62
        Me.lblKomokuBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango23.Location = New System.Drawing.Point(312, 88)
        Me.lblKomokuBango23.Name = "lblKomokuBango23"
        Me.lblKomokuBango23.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango23.TabIndex = 25
        Me.lblKomokuBango23.Text = "23"
        '
        'lblFhyo5_2Kingaku23x2
        '
        Me.lblFhyo5_2Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x2.Location = New System.Drawing.Point(2, 105)
        Me.lblFhyo5_2Kingaku23x2.Name = "lblFhyo5_2Kingaku23x2"
        Me.lblFhyo5_2Kingaku23x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku23x2.TabIndex = 21
        Me.lblFhyo5_2Kingaku23x2.Text = "(⑦D+⑨D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku23x4
        '
        Me.lblFhyo5_2Kingaku23x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku23x4.Location = New System.Drawing.Point(162, 89)
        Me.lblFhyo5_2Kingaku23x4.Name = "lblFhyo5_2Kingaku23x4"
        Me.lblFhyo5_2Kingaku23x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku23x4.TabIndex = 23
        Me.lblFhyo5_2Kingaku23x4.Text = "⑭×90%＋(⑬－⑭)×70%"
        '
        'lblFhyo5_2Kingaku23x5
        '
        Me.lblFhyo5_2Kingaku23x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku23x5.Location = New System.Drawing.Point(160, 108)
        Me.lblFhyo5_2Kingaku23x5.Name = "lblFhyo5_2Kingaku23x5"
        Me.lblFhyo5_2Kingaku23x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku23x5.TabIndex = 24
        Me.lblFhyo5_2Kingaku23x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku23x3
        '
        Me.lblFhyo5_2Kingaku23x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x3.Location = New System.Drawing.Point(135, 101)
        Me.lblFhyo5_2Kingaku23x3.Name = "lblFhyo5_2Kingaku23x3"
        Me.lblFhyo5_2Kingaku23x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku23x3.TabIndex = 22
        Me.lblFhyo5_2Kingaku23x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku23x1
        '
        Me.lblFhyo5_2Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x1.Location = New System.Drawing.Point(2, 89)
        Me.lblFhyo5_2Kingaku23x1.Name = "lblFhyo5_2Kingaku23x1"
        Me.lblFhyo5_2Kingaku23x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku23x1.TabIndex = 20
        Me.lblFhyo5_2Kingaku23x1.Text = "第一種及び第三種事業"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 83)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine84.TabIndex = 695
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine83.Location = New System.Drawing.Point(131, 42)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 615)
        Me.JalnorexLine83.TabIndex = 694
        Me.JalnorexLine83.TabStop = False
        '
        'txtFhyo5_2Kingaku22C
        '
        Me.txtFhyo5_2Kingaku22C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22C.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku22C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22C.Location = New System.Drawing.Point(619, 56)
        Me.txtFhyo5_2Kingaku22C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22C.Name = "txtFhyo5_2Kingaku22C"
        Me.txtFhyo5_2Kingaku22C.ReadOnly = True
        Me.txtFhyo5_2Kingaku22C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku22C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22C.TabIndex = 97
        Me.txtFhyo5_2Kingaku22C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku22C.Value = Nothing
        '
        'txtFhyo5_2Kingaku22B
        '
        Me.txtFhyo5_2Kingaku22B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22B.ClearAction = GrapeCity.Win.Input.ClearAction.FillEmpty
        Me.txtFhyo5_2Kingaku22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22B.Location = New System.Drawing.Point(476, 56)
        Me.txtFhyo5_2Kingaku22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub

    Friend WithEvents txtFhyo5_2Kingaku25D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku24C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku24B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku24A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKomokuBango24 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku24x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku24x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku24x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku24x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku24x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo5_2Kingaku24D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo5_2Kingaku23C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku23B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku23A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku23D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKomokuBango23 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku23x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku23x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku23x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku23x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku23x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo5_2Kingaku22C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku22B As Framework.UI.JalnorexResultNumericEditor

End Class
