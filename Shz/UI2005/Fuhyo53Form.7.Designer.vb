Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblFhyo5_3Kingaku28x4
        '
        Me.lblFhyo5_3Kingaku28x4.Name = "lblFhyo5_3Kingaku28x4"
        Me.lblFhyo5_3Kingaku28x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku28x4.TabIndex = 63
        Me.lblFhyo5_3Kingaku28x4.Text = "⑮×80%＋(⑬－⑮)×60%"
        '
        'lblFhyo5_3Kingaku28x5
        '
        Me.lblFhyo5_3Kingaku28x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku28x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku28x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku28x5.Location = New System.Drawing.Point(186, 313)
        Me.lblFhyo5_3Kingaku28x5.Name = "lblFhyo5_3Kingaku28x5"
        Me.lblFhyo5_3Kingaku28x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku28x5.TabIndex = 64
        Me.lblFhyo5_3Kingaku28x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku28x3
        '
        Me.lblFhyo5_3Kingaku28x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku28x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku28x3.Location = New System.Drawing.Point(161, 306)
        Me.lblFhyo5_3Kingaku28x3.Name = "lblFhyo5_3Kingaku28x3"
        Me.lblFhyo5_3Kingaku28x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku28x3.TabIndex = 62
        Me.lblFhyo5_3Kingaku28x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku28x1
        '
        Me.lblFhyo5_3Kingaku28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku28x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku28x1.Location = New System.Drawing.Point(2, 295)
        Me.lblFhyo5_3Kingaku28x1.Name = "lblFhyo5_3Kingaku28x1"
        Me.lblFhyo5_3Kingaku28x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku28x1.TabIndex = 60
        Me.lblFhyo5_3Kingaku28x1.Text = "第二種事業及び第四種事業"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 288)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine93.TabIndex = 747
        Me.JalnorexLine93.TabStop = False
        '
        'txtFhyo5_3Kingaku28C
        '
        Me.txtFhyo5_3Kingaku28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku28C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku28C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku28C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku28C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku28C.Location = New System.Drawing.Point(675, 296)
        Me.txtFhyo5_3Kingaku28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku28C.Name = "txtFhyo5_3Kingaku28C"
        Me.txtFhyo5_3Kingaku28C.ReadOnly = True
        Me.txtFhyo5_3Kingaku28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku28C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku28C.TabIndex = 126
        Me.txtFhyo5_3Kingaku28C.TabStop = False
        Me.txtFhyo5_3Kingaku28C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku28C.Value = Nothing
        '
        'txtFhyo5_3Kingaku27B
        '
        Me.txtFhyo5_3Kingaku27B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku27B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku27B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku27B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku27B.Location = New System.Drawing.Point(520, 255)
        Me.txtFhyo5_3Kingaku27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku27B.Name = "txtFhyo5_3Kingaku27B"
        Me.txtFhyo5_3Kingaku27B.ReadOnly = True
        Me.txtFhyo5_3Kingaku27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku27B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku27B.TabIndex = 121
        Me.txtFhyo5_3Kingaku27B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku27B.Value = Nothing
        '
        'txtFhyo5_3Kingaku27A
        '
        Me.txtFhyo5_3Kingaku27A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku27A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku27A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku27A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku27A.Location = New System.Drawing.Point(365, 255)
        Me.txtFhyo5_3Kingaku27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku27A.Name = "txtFhyo5_3Kingaku27A"
        Me.txtFhyo5_3Kingaku27A.ReadOnly = True
        Me.txtFhyo5_3Kingaku27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku27A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku27A.TabIndex = 120
        Me.txtFhyo5_3Kingaku27A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku27A.Value = Nothing
        '
        'lblFhyo5_3Kingaku27No
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku27No.Appearance = appearance1
        Me.lblFhyo5_3Kingaku27No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku27No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku27No.Location = New System.Drawing.Point(338, 249)
        Me.lblFhyo5_3Kingaku27No.Name = "lblFhyo5_3Kingaku27No"
        Me.lblFhyo5_3Kingaku27No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku27No.TabIndex = 56
        Me.lblFhyo5_3Kingaku27No.Text = "27"
        '
        'lblFhyo5_3Kingaku27x2
        '
        Me.lblFhyo5_3Kingaku27x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku27x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku27x2.Location = New System.Drawing.Point(15, 270)
        Me.lblFhyo5_3Kingaku27x2.Name = "lblFhyo5_3Kingaku27x2"
        Me.lblFhyo5_3Kingaku27x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku27x2.TabIndex = 51
        Me.lblFhyo5_3Kingaku27x2.Text = "(⑧C+⑨C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku27x4
        '
        Me.lblFhyo5_3Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku27x4.Location = New System.Drawing.Point(188, 254)
        Me.lblFhyo5_3Kingaku27x4.Name = "lblFhyo5_3Kingaku27x4"
        Me.lblFhyo5_3Kingaku27x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku27x4.TabIndex = 53
        Me.lblFhyo5_3Kingaku27x4.Text = "⑮×80%＋(⑬－⑮)×70%"
        '
        'lblFhyo5_3Kingaku27x5
        '
        Me.lblFhyo5_3Kingaku27x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku27x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku27x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku27x5.Location = New System.Drawing.Point(186, 273)
        Me.lblFhyo5_3Kingaku27x5.Name = "lblFhyo5_3Kingaku27x5"
        Me.lblFhyo5_3Kingaku27x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku27x5.TabIndex = 54
        Me.lblFhyo5_3Kingaku27x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku27x3
        '
        Me.lblFhyo5_3Kingaku27x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku27x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku27x3.Location = New System.Drawing.Point(161, 265)
        Me.lblFhyo5_3Kingaku27x3.Name = "lblFhyo5_3Kingaku27x3"
        Me.lblFhyo5_3Kingaku27x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku27x3.TabIndex = 52
        Me.lblFhyo5_3Kingaku27x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku27x1
        '
        Me.lblFhyo5_3Kingaku27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku27x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku27x1.Location = New System.Drawing.Point(2, 254)
        Me.lblFhyo5_3Kingaku27x1.Name = "lblFhyo5_3Kingaku27x1"
        Me.lblFhyo5_3Kingaku27x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku27x1.TabIndex = 50
        Me.lblFhyo5_3Kingaku27x1.Text = "第二種事業及び第三種事業"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 247)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine88.TabIndex = 736
        Me.JalnorexLine88.TabStop = False
        '
        'txtFhyo5_3Kingaku27C
        '
        Me.txtFhyo5_3Kingaku27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku27C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku27C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku27C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku27C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku27C.Location = New System.Drawing.Point(675, 255)
        Me.txtFhyo5_3Kingaku27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku27C.Name = "txtFhyo5_3Kingaku27C"
        Me.txtFhyo5_3Kingaku27C.ReadOnly = True
        Me.txtFhyo5_3Kingaku27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku27C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku27C.TabIndex = 122
        Me.txtFhyo5_3Kingaku27C.TabStop = False
        Me.txtFhyo5_3Kingaku27C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku27C.Value = Nothing
        '
        'txtFhyo5_3Kingaku25B
        '
        Me.txtFhyo5_3Kingaku25B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku25B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku25B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku25B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku25B.Location = New System.Drawing.Point(520, 173)
        Me.txtFhyo5_3Kingaku25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku25B.Name = "txtFhyo5_3Kingaku25B"
        Me.txtFhyo5_3Kingaku25B.ReadOnly = True
        Me.txtFhyo5_3Kingaku25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku25B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku25B.TabIndex = 113
        Me.txtFhyo5_3Kingaku25B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku25B.Value = Nothing
        '
        'txtFhyo5_3Kingaku25A
        '
        Me.txtFhyo5_3Kingaku25A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku25A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku25A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku25A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku25A.Location = New System.Drawing.Point(365, 173)
        Me.txtFhyo5_3Kingaku25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku25A.Name = "txtFhyo5_3Kingaku25A"
        Me.txtFhyo5_3Kingaku25A.ReadOnly = True
        Me.txtFhyo5_3Kingaku25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku25A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku25A.TabIndex = 112
        Me.txtFhyo5_3Kingaku25A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku25A.Value = Nothing
        '
        'lblFhyo5_3Kingaku25No
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku25No.Appearance = appearance2
        Me.lblFhyo5_3Kingaku25No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku25No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku25No.Location = New System.Drawing.Point(338, 166)
        Me.lblFhyo5_3Kingaku25No.Name = "lblFhyo5_3Kingaku25No"
        Me.lblFhyo5_3Kingaku25No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku25No.TabIndex = 45
        Me.lblFhyo5_3Kingaku25No.Text = "25"
        '
        'lblFhyo5_3Kingaku25x2
        '
        Me.lblFhyo5_3Kingaku25x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku25x2.Location = New System.Drawing.Point(15, 188)
        Me.lblFhyo5_3Kingaku25x2.Name = "lblFhyo5_3Kingaku25x2"
        Me.lblFhyo5_3Kingaku25x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku25x2.TabIndex = 41
        Me.lblFhyo5_3Kingaku25x2.Text = "(⑦C+⑪C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku25x4
        '
        Me.lblFhyo5_3Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku25x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku25x4.Location = New System.Drawing.Point(188, 171)
        Me.lblFhyo5_3Kingaku25x4.Name = "lblFhyo5_3Kingaku25x4"
        Me.lblFhyo5_3Kingaku25x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku25x4.TabIndex = 43
        Me.lblFhyo5_3Kingaku25x4.Text = "⑭×90%＋(⑬－⑭)×50%"
        '
        'lblFhyo5_3Kingaku25x5
        '
        Me.lblFhyo5_3Kingaku25x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku25x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku25x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku25x5.Location = New System.Drawing.Point(186, 190)
        Me.lblFhyo5_3Kingaku25x5.Name = "lblFhyo5_3Kingaku25x5"
        Me.lblFhyo5_3Kingaku25x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku25x5.TabIndex = 44
        Me.lblFhyo5_3Kingaku25x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku25x3
        '
        Me.lblFhyo5_3Kingaku25x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku25x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku25x3.Location = New System.Drawing.Point(161, 183)
        Me.lblFhyo5_3Kingaku25x3.Name = "lblFhyo5_3Kingaku25x3"
        Me.lblFhyo5_3Kingaku25x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku25x3.TabIndex = 42
        Me.lblFhyo5_3Kingaku25x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku25x1
        '
        Me.lblFhyo5_3Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku25x1.Location = New System.Drawing.Point(2, 172)
        Me.lblFhyo5_3Kingaku25x1.Name = "lblFhyo5_3Kingaku25x1"
        Me.lblFhyo5_3Kingaku25x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku25x1.TabIndex = 40
        Me.lblFhyo5_3Kingaku25x1.Text = "第一種事業及び第五種事業"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine87.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine87.TabIndex = 725
        Me.JalnorexLine87.TabStop = False
        '
        'txtFhyo5_3Kingaku25C
        '
        Me.txtFhyo5_3Kingaku25C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku25C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku25C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku25C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku25C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku25C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku25C.Location = New System.Drawing.Point(675, 173)
        Me.txtFhyo5_3Kingaku25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku25C.Name = "txtFhyo5_3Kingaku25C"
        Me.txtFhyo5_3Kingaku25C.ReadOnly = True
        Me.txtFhyo5_3Kingaku25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku25C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku25C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku25C.TabIndex = 114
        Me.txtFhyo5_3Kingaku25C.TabStop = False
        Me.txtFhyo5_3Kingaku25C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku25C.Value = Nothing
        '
        'txtFhyo5_3Kingaku24B
        '
        Me.txtFhyo5_3Kingaku24B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku24B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku24B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku24B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku24B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku24B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku24B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku24B.Location = New System.Drawing.Point(520, 132)
        Me.txtFhyo5_3Kingaku24B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku24B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku24B.Name = "txtFhyo5_3Kingaku24B"
        Me.txtFhyo5_3Kingaku24B.ReadOnly = True
        Me.txtFhyo5_3Kingaku24B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku24B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku24B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku24B.TabIndex = 109
        Me.txtFhyo5_3Kingaku24B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku24B.Value = Nothing
        '
        'txtFhyo5_3Kingaku24A
        '
        Me.txtFhyo5_3Kingaku24A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku24A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku24A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku24A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku24A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku24A.Location = New System.Drawing.Point(365, 132)
        Me.txtFhyo5_3Kingaku24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku24A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku24A.Name = "txtFhyo5_3Kingaku24A"
        Me.txtFhyo5_3Kingaku24A.ReadOnly = True
        Me.txtFhyo5_3Kingaku24A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku24A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku24A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku24A.TabIndex = 108
        Me.txtFhyo5_3Kingaku24A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku24A.Value = Nothing
        '
        'lblFhyo5_3Kingaku24No
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku24No.Appearance = appearance3
        Me.lblFhyo5_3Kingaku24No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku24No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku24No.Location = New System.Drawing.Point(338, 125)
        Me.lblFhyo5_3Kingaku24No.Name = "lblFhyo5_3Kingaku24No"
        Me.lblFhyo5_3Kingaku24No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku24No.TabIndex = 35
        Me.lblFhyo5_3Kingaku24No.Text = "24"
        '
        'lblFhyo5_3Kingaku24x2
        '
        Me.lblFhyo5_3Kingaku24x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku24x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku24x2.Location = New System.Drawing.Point(15, 147)
        Me.lblFhyo5_3Kingaku24x2.Name = "lblFhyo5_3Kingaku24x2"
        Me.lblFhyo5_3Kingaku24x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku24x2.TabIndex = 31
    End Sub


End Class
