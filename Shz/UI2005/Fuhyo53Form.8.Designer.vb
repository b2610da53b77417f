Option Strict Off
Option Explicit On

Partial Public Class frmShzVR030Fuhyo53
	Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblFhyo5_3Kingaku24x2
        '
        Me.lblFhyo5_3Kingaku24x2.Text = "(⑦C+⑩C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku24x4
        '
        Me.lblFhyo5_3Kingaku24x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku24x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku24x4.Location = New System.Drawing.Point(188, 130)
        Me.lblFhyo5_3Kingaku24x4.Name = "lblFhyo5_3Kingaku24x4"
        Me.lblFhyo5_3Kingaku24x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku24x4.TabIndex = 33
        Me.lblFhyo5_3Kingaku24x4.Text = "⑭×90%＋(⑬－⑭)×60%"
        '
        'lblFhyo5_3Kingaku24x5
        '
        Me.lblFhyo5_3Kingaku24x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku24x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku24x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku24x5.Location = New System.Drawing.Point(186, 149)
        Me.lblFhyo5_3Kingaku24x5.Name = "lblFhyo5_3Kingaku24x5"
        Me.lblFhyo5_3Kingaku24x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku24x5.TabIndex = 34
        Me.lblFhyo5_3Kingaku24x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku24x3
        '
        Me.lblFhyo5_3Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku24x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku24x3.Location = New System.Drawing.Point(161, 142)
        Me.lblFhyo5_3Kingaku24x3.Name = "lblFhyo5_3Kingaku24x3"
        Me.lblFhyo5_3Kingaku24x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku24x3.TabIndex = 32
        Me.lblFhyo5_3Kingaku24x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku24x1
        '
        Me.lblFhyo5_3Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku24x1.Location = New System.Drawing.Point(2, 130)
        Me.lblFhyo5_3Kingaku24x1.Name = "lblFhyo5_3Kingaku24x1"
        Me.lblFhyo5_3Kingaku24x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku24x1.TabIndex = 30
        Me.lblFhyo5_3Kingaku24x1.Text = "第一種事業及び第四種事業"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(0, 165)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine86.TabIndex = 714
        Me.JalnorexLine86.TabStop = False
        '
        'txtFhyo5_3Kingaku24C
        '
        Me.txtFhyo5_3Kingaku24C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku24C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku24C.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_3Kingaku24C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku24C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku24C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku24C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku24C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku24C.Location = New System.Drawing.Point(675, 132)
        Me.txtFhyo5_3Kingaku24C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku24C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku24C.Name = "txtFhyo5_3Kingaku24C"
        Me.txtFhyo5_3Kingaku24C.ReadOnly = True
        Me.txtFhyo5_3Kingaku24C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEdit, GrapeCity.Win.Input.KeyActions.ExitEditReverse})
        Me.txtFhyo5_3Kingaku24C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku24C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku24C.TabIndex = 110
        Me.txtFhyo5_3Kingaku24C.TabStop = False
        Me.txtFhyo5_3Kingaku24C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku24C.Value = Nothing
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 124)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine85.TabIndex = 712
        Me.JalnorexLine85.TabStop = False
        '
        'txtFhyo5_3Kingaku23B
        '
        Me.txtFhyo5_3Kingaku23B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku23B.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_3Kingaku23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku23B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku23B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku23B.Location = New System.Drawing.Point(520, 91)
        Me.txtFhyo5_3Kingaku23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku23B.Name = "txtFhyo5_3Kingaku23B"
        Me.txtFhyo5_3Kingaku23B.ReadOnly = True
        Me.txtFhyo5_3Kingaku23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEdit, GrapeCity.Win.Input.KeyActions.ExitEditReverse})
        Me.txtFhyo5_3Kingaku23B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku23B.TabIndex = 105
        Me.txtFhyo5_3Kingaku23B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku23B.Value = Nothing
        '
        'txtFhyo5_3Kingaku23A
        '
        Me.txtFhyo5_3Kingaku23A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku23A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_3Kingaku23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku23A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku23A.Location = New System.Drawing.Point(365, 91)
        Me.txtFhyo5_3Kingaku23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku23A.Name = "txtFhyo5_3Kingaku23A"
        Me.txtFhyo5_3Kingaku23A.ReadOnly = True
        Me.txtFhyo5_3Kingaku23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEdit, GrapeCity.Win.Input.KeyActions.ExitEditReverse})
        Me.txtFhyo5_3Kingaku23A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku23A.TabIndex = 104
        Me.txtFhyo5_3Kingaku23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku23A.Value = Nothing
        '
        'txtFhyo5_3Kingaku23C
        '
        Me.txtFhyo5_3Kingaku23C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku23C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku23C.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_3Kingaku23C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku23C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku23C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku23C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku23C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku23C.Location = New System.Drawing.Point(675, 91)
        Me.txtFhyo5_3Kingaku23C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku23C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku23C.Name = "txtFhyo5_3Kingaku23C"
        Me.txtFhyo5_3Kingaku23C.ReadOnly = True
        Me.txtFhyo5_3Kingaku23C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEdit, GrapeCity.Win.Input.KeyActions.ExitEditReverse})
        Me.txtFhyo5_3Kingaku23C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku23C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku23C.TabIndex = 106
        Me.txtFhyo5_3Kingaku23C.TabStop = False
        Me.txtFhyo5_3Kingaku23C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku23C.Value = Nothing
        '
        'lblFhyo5_3Kingaku23No
        '
        Appearance156.TextHAlignAsString = "Center"
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku23No.Appearance = Appearance156
        Me.lblFhyo5_3Kingaku23No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku23No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku23No.Location = New System.Drawing.Point(338, 88)
        Me.lblFhyo5_3Kingaku23No.Name = "lblFhyo5_3Kingaku23No"
        Me.lblFhyo5_3Kingaku23No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku23No.TabIndex = 25
        Me.lblFhyo5_3Kingaku23No.Text = "23"
        '
        'lblFhyo5_3Kingaku23x2
        '
        Me.lblFhyo5_3Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku23x2.Location = New System.Drawing.Point(15, 105)
        Me.lblFhyo5_3Kingaku23x2.Name = "lblFhyo5_3Kingaku23x2"
        Me.lblFhyo5_3Kingaku23x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku23x2.TabIndex = 21
        Me.lblFhyo5_3Kingaku23x2.Text = "(⑦C+⑨C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku23x4
        '
        Me.lblFhyo5_3Kingaku23x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku23x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku23x4.Location = New System.Drawing.Point(188, 89)
        Me.lblFhyo5_3Kingaku23x4.Name = "lblFhyo5_3Kingaku23x4"
        Me.lblFhyo5_3Kingaku23x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku23x4.TabIndex = 23
        Me.lblFhyo5_3Kingaku23x4.Text = "⑭×90%＋(⑬－⑭)×70%"
        '
        'lblFhyo5_3Kingaku23x5
        '
        Me.lblFhyo5_3Kingaku23x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku23x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku23x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku23x5.Location = New System.Drawing.Point(186, 108)
        Me.lblFhyo5_3Kingaku23x5.Name = "lblFhyo5_3Kingaku23x5"
        Me.lblFhyo5_3Kingaku23x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku23x5.TabIndex = 24
        Me.lblFhyo5_3Kingaku23x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku23x3
        '
        Me.lblFhyo5_3Kingaku23x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku23x3.Location = New System.Drawing.Point(161, 101)
        Me.lblFhyo5_3Kingaku23x3.Name = "lblFhyo5_3Kingaku23x3"
        Me.lblFhyo5_3Kingaku23x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku23x3.TabIndex = 22
        Me.lblFhyo5_3Kingaku23x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku23x1
        '
        Me.lblFhyo5_3Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku23x1.Location = New System.Drawing.Point(2, 89)
        Me.lblFhyo5_3Kingaku23x1.Name = "lblFhyo5_3Kingaku23x1"
        Me.lblFhyo5_3Kingaku23x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku23x1.TabIndex = 20
        Me.lblFhyo5_3Kingaku23x1.Text = "第一種事業及び第三種事業"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 83)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine84.TabIndex = 695
        Me.JalnorexLine84.TabStop = False
        '
        'txtFhyo5_3Kingaku22B
        '
        Me.txtFhyo5_3Kingaku22B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku22B.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_3Kingaku22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku22B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku22B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku22B.Location = New System.Drawing.Point(520, 56)
        Me.txtFhyo5_3Kingaku22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku22B.Name = "txtFhyo5_3Kingaku22B"
        Me.txtFhyo5_3Kingaku22B.ReadOnly = True
        Me.txtFhyo5_3Kingaku22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEdit, GrapeCity.Win.Input.KeyActions.ExitEditReverse})
        Me.txtFhyo5_3Kingaku22B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku22B.TabIndex = 101
        Me.txtFhyo5_3Kingaku22B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku22B.Value = Nothing
        '
        'txtFhyo5_3Kingaku22A
        '
        Me.txtFhyo5_3Kingaku22A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_3Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku22A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku22A.Location = New System.Drawing.Point(365, 56)
        Me.txtFhyo5_3Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku22A.Name = "txtFhyo5_3Kingaku22A"
        Me.txtFhyo5_3Kingaku22A.ReadOnly = True
        Me.txtFhyo5_3Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEdit, GrapeCity.Win.Input.KeyActions.ExitEditReverse})
        Me.txtFhyo5_3Kingaku22A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku22A.TabIndex = 100
        Me.txtFhyo5_3Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku22A.Value = Nothing
        '
        'txtFhyo5_3Kingaku22C
        '
        Me.txtFhyo5_3Kingaku22C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku22C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku22C.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_3Kingaku22C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku22C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku22C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku22C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku22C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku22C.Location = New System.Drawing.Point(675, 56)
        Me.txtFhyo5_3Kingaku22C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku22C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku22C.Name = "txtFhyo5_3Kingaku22C"
        Me.txtFhyo5_3Kingaku22C.ReadOnly = True
        Me.txtFhyo5_3Kingaku22C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEdit, GrapeCity.Win.Input.KeyActions.ExitEditReverse})
        Me.txtFhyo5_3Kingaku22C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku22C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.NotFixed, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku22C.TabIndex = 102
        Me.txtFhyo5_3Kingaku22C.TabStop = False
        Me.txtFhyo5_3Kingaku22C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku22C.Value = Nothing
        '
        'lblFhyo5_3Kingaku22No
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku22No.Appearance = Appearance17
        Me.lblFhyo5_3Kingaku22No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku22No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku22No.Location = New System.Drawing.Point(338, 43)
        Me.lblFhyo5_3Kingaku22No.Name = "lblFhyo5_3Kingaku22No"
        Me.lblFhyo5_3Kingaku22No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku22No.TabIndex = 15
        Me.lblFhyo5_3Kingaku22No.Text = "22"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine80.Location = New System.Drawing.Point(666, 0)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine80.TabIndex = 5
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(511, 0)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine81.TabIndex = 3
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 659)
        Me.JalnorexLine82.TabIndex = 1
        Me.JalnorexLine82.TabStop = False
        '
        'lblFhyo5_3Kingaku22x2
        '
        Me.lblFhyo5_3Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku22x2.Location = New System.Drawing.Point(15, 64)
        Me.lblFhyo5_3Kingaku22x2.Name = "lblFhyo5_3Kingaku22x2"
        Me.lblFhyo5_3Kingaku22x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku22x2.TabIndex = 11
        Me.lblFhyo5_3Kingaku22x2.Text = "(⑦C+⑧C)/⑥C ≧75%"
        '
        'lblSub3x3x2x2ZeiritsuC2
        '
        Appearance158.TextHAlignAsString = "Center"
        Appearance158.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x2ZeiritsuC2.Appearance = Appearance158
        Me.lblSub3x3x2x2ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2ZeiritsuC2.Location = New System.Drawing.Point(669, 22)
        Me.lblSub3x3x2x2ZeiritsuC2.Name = "lblSub3x3x2x2ZeiritsuC2"
        Me.lblSub3x3x2x2ZeiritsuC2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x2ZeiritsuC2.TabIndex = 8
        Me.lblSub3x3x2x2ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub3x3x2x2ZeiritsuC1
        '
        Appearance157.TextHAlignAsString = "Center"
        Appearance157.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x2ZeiritsuC1.Appearance = Appearance157
        Me.lblSub3x3x2x2ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2ZeiritsuC1.Location = New System.Drawing.Point(669, 2)
        Me.lblSub3x3x2x2ZeiritsuC1.Name = "lblSub3x3x2x2ZeiritsuC1"
        Me.lblSub3x3x2x2ZeiritsuC1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x2ZeiritsuC1.TabIndex = 7
        Me.lblSub3x3x2x2ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub3x3x2x2ZeiritsuB2
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x2ZeiritsuB2.Appearance = Appearance114
        Me.lblSub3x3x2x2ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2ZeiritsuB2.Location = New System.Drawing.Point(514, 22)
        Me.lblSub3x3x2x2ZeiritsuB2.Name = "lblSub3x3x2x2ZeiritsuB2"
        Me.lblSub3x3x2x2ZeiritsuB2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x2ZeiritsuB2.TabIndex = 6
        Me.lblSub3x3x2x2ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub3x3x2x2ZeiritsuB1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x2ZeiritsuB1.Appearance = Appearance11
        Me.lblSub3x3x2x2ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2ZeiritsuB1.Location = New System.Drawing.Point(514, 2)
        Me.lblSub3x3x2x2ZeiritsuB1.Name = "lblSub3x3x2x2ZeiritsuB1"
        Me.lblSub3x3x2x2ZeiritsuB1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x2ZeiritsuB1.TabIndex = 65
        Me.lblSub3x3x2x2ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub3x3x2x2ZeiritsuA2
        '
        Appearance159.TextHAlignAsString = "Center"
        Appearance159.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x2ZeiritsuA2.Appearance = Appearance159
        Me.lblSub3x3x2x2ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2ZeiritsuA2.Location = New System.Drawing.Point(359, 22)
        Me.lblSub3x3x2x2ZeiritsuA2.Name = "lblSub3x3x2x2ZeiritsuA2"
        Me.lblSub3x3x2x2ZeiritsuA2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x2ZeiritsuA2.TabIndex = 4
        Me.lblSub3x3x2x2ZeiritsuA2.Text = "Ａ"
        '
        'lblSub3x3x2x2ZeiritsuA1
        '
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x2ZeiritsuA1.Appearance = Appearance111
        Me.lblSub3x3x2x2ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2ZeiritsuA1.Location = New System.Drawing.Point(359, 2)
        Me.lblSub3x3x2x2ZeiritsuA1.Name = "lblSub3x3x2x2ZeiritsuA1"
        Me.lblSub3x3x2x2ZeiritsuA1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x2ZeiritsuA1.TabIndex = 63
        Me.lblSub3x3x2x2ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'lblSub3x3x2x2KeisanshikiKubun
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x2KeisanshikiKubun.Appearance = Appearance77
        Me.lblSub3x3x2x2KeisanshikiKubun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x2KeisanshikiKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2KeisanshikiKubun.Location = New System.Drawing.Point(2, 2)
        Me.lblSub3x3x2x2KeisanshikiKubun.Name = "lblSub3x3x2x2KeisanshikiKubun"
        Me.lblSub3x3x2x2KeisanshikiKubun.Size = New System.Drawing.Size(354, 40)
        Me.lblSub3x3x2x2KeisanshikiKubun.TabIndex = 0
        Me.lblSub3x3x2x2KeisanshikiKubun.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine77.TabIndex = 59
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Right
    End Sub

End Class
