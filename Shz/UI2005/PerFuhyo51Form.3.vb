Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase


    '''<summary>
    ''' InitializeComponent() 分割メソッド: Part9
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_1Kingaku27F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku27F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku27F.Location = New System.Drawing.Point(788, 255)
        Me.txtFhyo5_1Kingaku27F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku27F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku27F.Name = "txtFhyo5_1Kingaku27F"
        Me.txtFhyo5_1Kingaku27F.ReadOnly = True
        Me.txtFhyo5_1Kingaku27F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku27F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku27F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku27F.TabIndex = 122
        Me.txtFhyo5_1Kingaku27F.TabStop = False
        Me.txtFhyo5_1Kingaku27F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku27F.Value = Nothing
        '
        'txtFhyo5_1Kingaku25E
        '
        Me.txtFhyo5_1Kingaku25E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku25E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku25E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku25E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku25E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku25E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku25E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku25E.Location = New System.Drawing.Point(645, 173)
        Me.txtFhyo5_1Kingaku25E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku25E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku25E.Name = "txtFhyo5_1Kingaku25E"
        Me.txtFhyo5_1Kingaku25E.ReadOnly = True
        Me.txtFhyo5_1Kingaku25E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku25E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku25E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku25E.TabIndex = 113
        Me.txtFhyo5_1Kingaku25E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku25E.Value = Nothing
        '
        'txtFhyo5_1Kingaku25D
        '
        Me.txtFhyo5_1Kingaku25D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku25D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku25D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku25D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku25D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku25D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku25D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku25D.Location = New System.Drawing.Point(502, 173)
        Me.txtFhyo5_1Kingaku25D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku25D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku25D.Name = "txtFhyo5_1Kingaku25D"
        Me.txtFhyo5_1Kingaku25D.ReadOnly = True
        Me.txtFhyo5_1Kingaku25D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku25D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku25D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku25D.TabIndex = 112
        Me.txtFhyo5_1Kingaku25D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku25D.Value = Nothing
        '
        'lblFhyo5_1Kingaku25No
        '
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku25No.Appearance = appearance41
        Me.lblFhyo5_1Kingaku25No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku25No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku25No.Location = New System.Drawing.Point(338, 166)
        Me.lblFhyo5_1Kingaku25No.Name = "lblFhyo5_1Kingaku25No"
        Me.lblFhyo5_1Kingaku25No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku25No.TabIndex = 45
        Me.lblFhyo5_1Kingaku25No.Text = "25"
        '
        'lblFhyo5_1Kingaku25x2
        '
        Me.lblFhyo5_1Kingaku25x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku25x2.Location = New System.Drawing.Point(15, 188)
        Me.lblFhyo5_1Kingaku25x2.Name = "lblFhyo5_1Kingaku25x2"
        Me.lblFhyo5_1Kingaku25x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku25x2.TabIndex = 41
        Me.lblFhyo5_1Kingaku25x2.Text = "(⑦F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku25x4
        '
        Me.lblFhyo5_1Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku25x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku25x4.Location = New System.Drawing.Point(188, 171)
        Me.lblFhyo5_1Kingaku25x4.Name = "lblFhyo5_1Kingaku25x4"
        Me.lblFhyo5_1Kingaku25x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku25x4.TabIndex = 43
        Me.lblFhyo5_1Kingaku25x4.Text = "⑭×90%＋(⑬－⑭)×50%"
        '
        'lblFhyo5_1Kingaku25x5
        '
        Me.lblFhyo5_1Kingaku25x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku25x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku25x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku25x5.Location = New System.Drawing.Point(186, 190)
        Me.lblFhyo5_1Kingaku25x5.Name = "lblFhyo5_1Kingaku25x5"
        Me.lblFhyo5_1Kingaku25x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku25x5.TabIndex = 44
        Me.lblFhyo5_1Kingaku25x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku25x3
        '
        Me.lblFhyo5_1Kingaku25x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku25x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku25x3.Location = New System.Drawing.Point(161, 183)
        Me.lblFhyo5_1Kingaku25x3.Name = "lblFhyo5_1Kingaku25x3"
        Me.lblFhyo5_1Kingaku25x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku25x3.TabIndex = 42
        Me.lblFhyo5_1Kingaku25x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku25x1
        '
        Me.lblFhyo5_1Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku25x1.Location = New System.Drawing.Point(2, 172)
        Me.lblFhyo5_1Kingaku25x1.Name = "lblFhyo5_1Kingaku25x1"
        Me.lblFhyo5_1Kingaku25x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku25x1.TabIndex = 40
        Me.lblFhyo5_1Kingaku25x1.Text = "第一種事業及び第五種事業"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine87.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine87.TabIndex = 725
        Me.JalnorexLine87.TabStop = False
        '
        'txtFhyo5_1Kingaku25F
        '
        Me.txtFhyo5_1Kingaku25F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku25F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku25F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku25F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku25F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku25F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku25F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku25F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku25F.Location = New System.Drawing.Point(788, 173)
        Me.txtFhyo5_1Kingaku25F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku25F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku25F.Name = "txtFhyo5_1Kingaku25F"
        Me.txtFhyo5_1Kingaku25F.ReadOnly = True
        Me.txtFhyo5_1Kingaku25F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku25F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku25F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku25F.TabIndex = 114
        Me.txtFhyo5_1Kingaku25F.TabStop = False
        Me.txtFhyo5_1Kingaku25F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku25F.Value = Nothing
        '
        'txtFhyo5_1Kingaku24E
        '
        Me.txtFhyo5_1Kingaku24E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku24E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku24E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku24E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku24E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku24E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku24E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku24E.Location = New System.Drawing.Point(645, 132)
        Me.txtFhyo5_1Kingaku24E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku24E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku24E.Name = "txtFhyo5_1Kingaku24E"
        Me.txtFhyo5_1Kingaku24E.ReadOnly = True
        Me.txtFhyo5_1Kingaku24E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku24E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku24E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku24E.TabIndex = 109
        Me.txtFhyo5_1Kingaku24E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku24E.Value = Nothing
        '
        'txtFhyo5_1Kingaku24D
        '
        Me.txtFhyo5_1Kingaku24D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku24D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku24D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku24D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku24D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku24D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku24D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku24D.Location = New System.Drawing.Point(502, 132)
        Me.txtFhyo5_1Kingaku24D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku24D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku24D.Name = "txtFhyo5_1Kingaku24D"
        Me.txtFhyo5_1Kingaku24D.ReadOnly = True
        Me.txtFhyo5_1Kingaku24D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku24D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku24D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku24D.TabIndex = 108
        Me.txtFhyo5_1Kingaku24D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku24D.Value = Nothing
        '
        'lblFhyo5_1Kingaku24No
        '
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku24No.Appearance = appearance42
        Me.lblFhyo5_1Kingaku24No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku24No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku24No.Location = New System.Drawing.Point(338, 125)
        Me.lblFhyo5_1Kingaku24No.Name = "lblFhyo5_1Kingaku24No"
        Me.lblFhyo5_1Kingaku24No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku24No.TabIndex = 35
        Me.lblFhyo5_1Kingaku24No.Text = "24"
        '
        'lblFhyo5_1Kingaku24x2
        '
        Me.lblFhyo5_1Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku24x2.Location = New System.Drawing.Point(15, 147)
        Me.lblFhyo5_1Kingaku24x2.Name = "lblFhyo5_1Kingaku24x2"
        Me.lblFhyo5_1Kingaku24x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku24x2.TabIndex = 31
        Me.lblFhyo5_1Kingaku24x2.Text = "(⑦F+⑩F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku24x4
        '
        Me.lblFhyo5_1Kingaku24x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku24x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku24x4.Location = New System.Drawing.Point(188, 130)
        Me.lblFhyo5_1Kingaku24x4.Name = "lblFhyo5_1Kingaku24x4"
        Me.lblFhyo5_1Kingaku24x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku24x4.TabIndex = 33
        Me.lblFhyo5_1Kingaku24x4.Text = "⑭×90%＋(⑬－⑭)×60%"
        '
        'lblFhyo5_1Kingaku24x5
        '
        Me.lblFhyo5_1Kingaku24x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku24x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku24x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku24x5.Location = New System.Drawing.Point(186, 149)
        Me.lblFhyo5_1Kingaku24x5.Name = "lblFhyo5_1Kingaku24x5"
        Me.lblFhyo5_1Kingaku24x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku24x5.TabIndex = 34
        Me.lblFhyo5_1Kingaku24x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku24x3
        '
        Me.lblFhyo5_1Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku24x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku24x3.Location = New System.Drawing.Point(161, 142)
        Me.lblFhyo5_1Kingaku24x3.Name = "lblFhyo5_1Kingaku24x3"
        Me.lblFhyo5_1Kingaku24x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku24x3.TabIndex = 32
        Me.lblFhyo5_1Kingaku24x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku24x1
        '
        Me.lblFhyo5_1Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku24x1.Location = New System.Drawing.Point(2, 130)
        Me.lblFhyo5_1Kingaku24x1.Name = "lblFhyo5_1Kingaku24x1"
        Me.lblFhyo5_1Kingaku24x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku24x1.TabIndex = 30
        Me.lblFhyo5_1Kingaku24x1.Text = "第一種事業及び第四種事業"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(0, 165)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine86.TabIndex = 714
        Me.JalnorexLine86.TabStop = False
        '
        'txtFhyo5_1Kingaku24F
        '
        Me.txtFhyo5_1Kingaku24F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku24F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku24F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku24F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku24F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku24F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku24F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku24F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku24F.Location = New System.Drawing.Point(788, 132)
        Me.txtFhyo5_1Kingaku24F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku24F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku24F.Name = "txtFhyo5_1Kingaku24F"
        Me.txtFhyo5_1Kingaku24F.ReadOnly = True
        Me.txtFhyo5_1Kingaku24F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku24F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku24F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku24F.TabIndex = 110
        Me.txtFhyo5_1Kingaku24F.TabStop = False
        Me.txtFhyo5_1Kingaku24F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku24F.Value = Nothing
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 124)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine85.TabIndex = 712
        Me.JalnorexLine85.TabStop = False
        '
        'txtFhyo5_1Kingaku23E
        '
        Me.txtFhyo5_1Kingaku23E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku23E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku23E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku23E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku23E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku23E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku23E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku23E.Location = New System.Drawing.Point(645, 91)
        Me.txtFhyo5_1Kingaku23E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku23E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku23E.Name = "txtFhyo5_1Kingaku23E"
        Me.txtFhyo5_1Kingaku23E.ReadOnly = True
        Me.txtFhyo5_1Kingaku23E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku23E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku23E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku23E.TabIndex = 105
        Me.txtFhyo5_1Kingaku23E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku23E.Value = Nothing
        '
        'txtFhyo5_1Kingaku23D
        '
        Me.txtFhyo5_1Kingaku23D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku23D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku23D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku23D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku23D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku23D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku23D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku23D.Location = New System.Drawing.Point(502, 91)
        Me.txtFhyo5_1Kingaku23D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku23D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku23D.Name = "txtFhyo5_1Kingaku23D"
        Me.txtFhyo5_1Kingaku23D.ReadOnly = True
        Me.txtFhyo5_1Kingaku23D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku23D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku23D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku23D.TabIndex = 104
        Me.txtFhyo5_1Kingaku23D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku23D.Value = Nothing
        '
        'txtFhyo5_1Kingaku23F
        '
        Me.txtFhyo5_1Kingaku23F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku23F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku23F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_1Kingaku23F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku23F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku23F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku23F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku23F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku23F.Location = New System.Drawing.Point(788, 91)
        Me.txtFhyo5_1Kingaku23F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku23F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku23F.Name = "txtFhyo5_1Kingaku23F"
        Me.txtFhyo5_1Kingaku23F.ReadOnly = True
        Me.txtFhyo5_1Kingaku23F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku23F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku23F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku23F.TabIndex = 106
        Me.txtFhyo5_1Kingaku23F.TabStop = False
        Me.txtFhyo5_1Kingaku23F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku23F.Value = Nothing
        '
        'lblFhyo5_1Kingaku23No
        '
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku23No.Appearance = appearance43
        Me.lblFhyo5_1Kingaku23No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku23No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku23No.Location = New System.Drawing.Point(338, 88)
        Me.lblFhyo5_1Kingaku23No.Name = "lblFhyo5_1Kingaku23No"
        Me.lblFhyo5_1Kingaku23No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku23No.TabIndex = 25
        Me.lblFhyo5_1Kingaku23No.Text = "23"
        '
        'lblFhyo5_1Kingaku23x2
        '
        Me.lblFhyo5_1Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku23x2.Location = New System.Drawing.Point(15, 105)
        Me.lblFhyo5_1Kingaku23x2.Name = "lblFhyo5_1Kingaku23x2"
        Me.lblFhyo5_1Kingaku23x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku23x2.TabIndex = 21
    End Sub

End Class
