Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナサポートに必要なメソッドです。このメソッドの内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku21B
        '
        Me.txtFhyo5_2Kingaku21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku21B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21B.TabIndex = 91
        Me.txtFhyo5_2Kingaku21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku21B.Value = Nothing
        '
        'txtFhyo5_2Kingaku21A
        '
        Me.txtFhyo5_2Kingaku21A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayEmpty
        Me.txtFhyo5_2Kingaku21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21A.Location = New System.Drawing.Point(333, 91)
        Me.txtFhyo5_2Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21A.Name = "txtFhyo5_2Kingaku21A"
        Me.txtFhyo5_2Kingaku21A.ReadOnly = True
        Me.txtFhyo5_2Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku21A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21A.TabIndex = 90
        Me.txtFhyo5_2Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku21A.Value = Nothing
        '
        'txtFhyo5_2Kingaku21D
        '
        Me.txtFhyo5_2Kingaku21D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku21D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21D.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayEmpty
        Me.txtFhyo5_2Kingaku21D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku21D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21D.Location = New System.Drawing.Point(762, 91)
        Me.txtFhyo5_2Kingaku21D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21D.Name = "txtFhyo5_2Kingaku21D"
        Me.txtFhyo5_2Kingaku21D.ReadOnly = True
        Me.txtFhyo5_2Kingaku21D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku21D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21D.TabIndex = 93
        Me.txtFhyo5_2Kingaku21D.TabStop = False
        Me.txtFhyo5_2Kingaku21D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku21D.Value = Nothing
        '
        'lblKomokuBango21
        '
        Appearance127.TextHAlignAsString = "Center"
        Appearance127.TextVAlignAsString = "Middle"
        Me.lblKomokuBango21.Appearance = Appearance127
        Me.lblKomokuBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango21.Location = New System.Drawing.Point(312, 88)
        Me.lblKomokuBango21.Name = "lblKomokuBango21"
        Me.lblKomokuBango21.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango21.TabIndex = 25
        Me.lblKomokuBango21.Text = "21"
        '
        'lblFhyo5_2Kingaku21x2
        '
        Me.lblFhyo5_2Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku21x2.Location = New System.Drawing.Point(2, 105)
        Me.lblFhyo5_2Kingaku21x2.Name = "lblFhyo5_2Kingaku21x2"
        Me.lblFhyo5_2Kingaku21x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku21x2.TabIndex = 21
        Me.lblFhyo5_2Kingaku21x2.Text = "(⑦D+⑨D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku21x4
        '
        Me.lblFhyo5_2Kingaku21x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku21x4.Location = New System.Drawing.Point(162, 89)
        Me.lblFhyo5_2Kingaku21x4.Name = "lblFhyo5_2Kingaku21x4"
        Me.lblFhyo5_2Kingaku21x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku21x4.TabIndex = 23
        Me.lblFhyo5_2Kingaku21x4.Text = "⑬×90%＋(⑫－⑬)×70%"
        '
        'lblFhyo5_2Kingaku21x5
        '
        Me.lblFhyo5_2Kingaku21x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku21x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku21x5.Location = New System.Drawing.Point(160, 108)
        Me.lblFhyo5_2Kingaku21x5.Name = "lblFhyo5_2Kingaku21x5"
        Me.lblFhyo5_2Kingaku21x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku21x5.TabIndex = 24
        Me.lblFhyo5_2Kingaku21x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku21x3
        '
        Me.lblFhyo5_2Kingaku21x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku21x3.Location = New System.Drawing.Point(135, 101)
        Me.lblFhyo5_2Kingaku21x3.Name = "lblFhyo5_2Kingaku21x3"
        Me.lblFhyo5_2Kingaku21x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku21x3.TabIndex = 22
        Me.lblFhyo5_2Kingaku21x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku21x1
        '
        Me.lblFhyo5_2Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku21x1.Location = New System.Drawing.Point(2, 89)
        Me.lblFhyo5_2Kingaku21x1.Name = "lblFhyo5_2Kingaku21x1"
        Me.lblFhyo5_2Kingaku21x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku21x1.TabIndex = 20
        Me.lblFhyo5_2Kingaku21x1.Text = "第一種及び第三種事業"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 83)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine84.TabIndex = 695
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(131, 42)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 410)
        Me.JalnorexLine83.TabIndex = 694
        Me.JalnorexLine83.TabStop = False
        '
        'txtFhyo5_2Kingaku20C
        '
        Me.txtFhyo5_2Kingaku20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20C.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayEmpty
        Me.txtFhyo5_2Kingaku20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20C.Location = New System.Drawing.Point(619, 56)
        Me.txtFhyo5_2Kingaku20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20C.Name = "txtFhyo5_2Kingaku20C"
        Me.txtFhyo5_2Kingaku20C.ReadOnly = True
        Me.txtFhyo5_2Kingaku20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20C.TabIndex = 88
        Me.txtFhyo5_2Kingaku20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20C.Value = Nothing
        '
        'txtFhyo5_2Kingaku20B
        '
        Me.txtFhyo5_2Kingaku20B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20B.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayEmpty
        Me.txtFhyo5_2Kingaku20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20B.Location = New System.Drawing.Point(476, 56)
        Me.txtFhyo5_2Kingaku20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20B.Name = "txtFhyo5_2Kingaku20B"
        Me.txtFhyo5_2Kingaku20B.ReadOnly = True
        Me.txtFhyo5_2Kingaku20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20B.TabIndex = 87
        Me.txtFhyo5_2Kingaku20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20B.Value = Nothing
        '
        'txtFhyo5_2Kingaku20A
        '
        Me.txtFhyo5_2Kingaku20A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayEmpty
        Me.txtFhyo5_2Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20A.Location = New System.Drawing.Point(333, 56)
        Me.txtFhyo5_2Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20A.Name = "txtFhyo5_2Kingaku20A"
        Me.txtFhyo5_2Kingaku20A.ReadOnly = True
        Me.txtFhyo5_2Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20A.TabIndex = 86
        Me.txtFhyo5_2Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20A.Value = Nothing
        '
        'txtFhyo5_2Kingaku20D
        '
        Me.txtFhyo5_2Kingaku20D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku20D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20D.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayEmpty
        Me.txtFhyo5_2Kingaku20D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku20D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20D.Location = New System.Drawing.Point(762, 56)
        Me.txtFhyo5_2Kingaku20D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20D.Name = "txtFhyo5_2Kingaku20D"
        Me.txtFhyo5_2Kingaku20D.ReadOnly = True
        Me.txtFhyo5_2Kingaku20D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NumPadOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20D.TabIndex = 89
        Me.txtFhyo5_2Kingaku20D.TabStop = False
        Me.txtFhyo5_2Kingaku20D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku20D.Value = Nothing
        '
        'lblKomokuBango20
        '
        Appearance128.TextHAlignAsString = "Center"
        Appearance128.TextVAlignAsString = "Middle"
        Me.lblKomokuBango20.Appearance = Appearance128
        Me.lblKomokuBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango20.Location = New System.Drawing.Point(312, 43)
        Me.lblKomokuBango20.Name = "lblKomokuBango20"
        Me.lblKomokuBango20.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango20.TabIndex = 15
        Me.lblKomokuBango20.Text = "⑳"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine78.Location = New System.Drawing.Point(310, 42)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1, 410)
        Me.JalnorexLine78.TabIndex = 687
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(759, 0)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 454)
        Me.JalnorexLine79.TabIndex = 9
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine80.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 454)
        Me.JalnorexLine80.TabIndex = 5
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(473, 0)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 454)
        Me.JalnorexLine81.TabIndex = 3
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(330, 0)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 454)
        Me.JalnorexLine82.TabIndex = 1
        Me.JalnorexLine82.TabStop = False
        '
        'lblFhyo5_2Kingaku20x2
        '
        Me.lblFhyo5_2Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku20x2.Location = New System.Drawing.Point(2, 64)
        Me.lblFhyo5_2Kingaku20x2.Name = "lblFhyo5_2Kingaku20x2"
        Me.lblFhyo5_2Kingaku20x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku20x2.TabIndex = 11
        Me.lblFhyo5_2Kingaku20x2.Text = "(⑦D+⑧D)/⑥D ≧75%"
        '
        'lblInput3Sub3x3x2KbnD2
        '
        Appearance129.TextHAlignAsString = "Center"
        Appearance129.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnD2.Appearance = Appearance129
        Me.lblInput3Sub3x3x2KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnD2.Location = New System.Drawing.Point(762, 22)
        Me.lblInput3Sub3x3x2KbnD2.Name = "lblInput3Sub3x3x2KbnD2"
        Me.lblInput3Sub3x3x2KbnD2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnD2.TabIndex = 8
        Me.lblInput3Sub3x3x2KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x2KbnD1
        '
        Appearance130.TextHAlignAsString = "Center"
        Appearance130.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnD1.Appearance = Appearance130
        Me.lblInput3Sub3x3x2KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnD1.Location = New System.Drawing.Point(762, 2)
        Me.lblInput3Sub3x3x2KbnD1.Name = "lblInput3Sub3x3x2KbnD1"
        Me.lblInput3Sub3x3x2KbnD1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x2KbnD1.TabIndex = 7
        Me.lblInput3Sub3x3x2KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub3x3x2KbnC2
        '
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnC2.Appearance = Appearance131
        Me.lblInput3Sub3x3x2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnC2.Location = New System.Drawing.Point(619, 22)
        Me.lblInput3Sub3x3x2KbnC2.Name = "lblInput3Sub3x3x2KbnC2"
        Me.lblInput3Sub3x3x2KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x2KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x2KbnC1
        '
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnC1.Appearance = Appearance132
        Me.lblInput3Sub3x3x2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnC1.Location = New System.Drawing.Point(619, 2)
        Me.lblInput3Sub3x3x2KbnC1.Name = "lblInput3Sub3x3x2KbnC1"
        Me.lblInput3Sub3x3x2KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnC1.TabIndex = 65
        Me.lblInput3Sub3x3x2KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x2KbnB2
        '
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnB2.Appearance = Appearance133
        Me.lblInput3Sub3x3x2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnB2.Location = New System.Drawing.Point(476, 22)
        Me.lblInput3Sub3x3x2KbnB2.Name = "lblInput3Sub3x3x2KbnB2"
        Me.lblInput3Sub3x3x2KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x2KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x2KbnB1
        '
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnB1.Appearance = Appearance134
        Me.lblInput3Sub3x3x2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnB1.Location = New System.Drawing.Point(476, 2)
        Me.lblInput3Sub3x3x2KbnB1.Name = "lblInput3Sub3x3x2KbnB1"
        Me.lblInput3Sub3x3x2KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnB1.TabIndex = 63
        Me.lblInput3Sub3x3x2KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x3x2KbnA2
        '
        Appearance135.TextHAlignAsString = "Center"
        Appearance135.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2KbnA2.Appearance = Appearance135
        Me.lblInput3Sub3x3x2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnA2.Location = New System.Drawing.Point(333, 22)
        Me.lblInput3Sub3x3x2KbnA2.Name = "lblInput3Sub3x3x2KbnA2"
        Me.lblInput3Sub3x3x2KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x2KbnA2.Text = "Ａ"
        '
        'lblInput3Sub3x3x2KbnA1
        '
        Appearance136.TextHAlignAsString = "Center"
        Appearance136.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x2KbnA1.Appearance = Appearance136
        Me.lblInput3Sub3x3x2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnA1.Location = New System.Drawing.Point(333, 2)
        Me.lblInput3Sub3x3x2KbnA1.Name = "lblInput3Sub3x3x2KbnA1"
        Me.lblInput3Sub3x3x2KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x2KbnA1.TabIndex = 58
        Me.lblInput3Sub3x3x2KbnA1.Text = "税率３％適用分"
        '
        'lblInput3Sub3x3x2Keisanshiki
        '
        Appearance137.TextHAlignAsString = "Center"
        Appearance137.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2Keisanshiki.Appearance = Appearance137
        Me.lblInput3Sub3x3x2Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x2Keisanshiki.Name = "lblInput3Sub3x3x2Keisanshiki"
        Me.lblInput3Sub3x3x2Keisanshiki.Size = New System.Drawing.Size(328, 40)
        Me.lblInput3Sub3x3x2Keisanshiki.TabIndex = 0
        Me.lblInput3Sub3x3x2Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine77.TabIndex = 59
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(901, 2)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(2, 450)
        Me.JalnorexLine89.TabIndex = 3
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine90.LineWidth = 2
        Me.JalnorexLine90.Location = New System.Drawing.Point(2, 452)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine90.TabIndex = 2
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.LineWidth = 2
        Me.JalnorexLine91.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine91.TabIndex = 1
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine92.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine92.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 454)
        Me.JalnorexLine92.TabIndex = 0
        Me.JalnorexLine92.TabStop = False
        '
        'lblFhyo5_2Kingaku20x4
        '
        Me.lblFhyo5_2Kingaku20x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
