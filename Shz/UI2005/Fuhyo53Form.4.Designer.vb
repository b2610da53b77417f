Partial Public Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''Designer で必要です。このメソッドの内容を
    '''コード エディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5_3Kingaku35NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku35NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku35NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku35NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku35NoMaruKigo.Location = New System.Drawing.Point(339, 586)
        Me.lblFhyo5_3Kingaku35NoMaruKigo.Name = "lblFhyo5_3Kingaku35NoMaruKigo"
        Me.lblFhyo5_3Kingaku35NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku35NoMaruKigo.TabIndex = 1842
        Me.lblFhyo5_3Kingaku35NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku35NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku35No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku35No.Appearance = Appearance1
        Me.lblFhyo5_3Kingaku35No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku35No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku35No.Location = New System.Drawing.Point(338, 576)
        Me.lblFhyo5_3Kingaku35No.Name = "lblFhyo5_3Kingaku35No"
        Me.lblFhyo5_3Kingaku35No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku35No.TabIndex = 1841
        Me.lblFhyo5_3Kingaku35No.Text = "35"
        '
        'lblFhyo5_3Kingaku35x5
        '
        Me.lblFhyo5_3Kingaku35x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku35x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku35x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku35x5.Location = New System.Drawing.Point(186, 599)
        Me.lblFhyo5_3Kingaku35x5.Name = "lblFhyo5_3Kingaku35x5"
        Me.lblFhyo5_3Kingaku35x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku35x5.TabIndex = 1840
        Me.lblFhyo5_3Kingaku35x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku35x4
        '
        Me.lblFhyo5_3Kingaku35x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku35x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku35x4.Location = New System.Drawing.Point(188, 582)
        Me.lblFhyo5_3Kingaku35x4.Name = "lblFhyo5_3Kingaku35x4"
        Me.lblFhyo5_3Kingaku35x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku35x4.TabIndex = 1839
        Me.lblFhyo5_3Kingaku35x4.Text = "⑰×60%＋(⑬－⑰)×40%"
        '
        'lblFhyo5_3Kingaku35x3
        '
        Me.lblFhyo5_3Kingaku35x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku35x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku35x3.Location = New System.Drawing.Point(161, 593)
        Me.lblFhyo5_3Kingaku35x3.Name = "lblFhyo5_3Kingaku35x3"
        Me.lblFhyo5_3Kingaku35x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku35x3.TabIndex = 1838
        Me.lblFhyo5_3Kingaku35x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku35x2
        '
        Me.lblFhyo5_3Kingaku35x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku35x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku35x2.Location = New System.Drawing.Point(15, 598)
        Me.lblFhyo5_3Kingaku35x2.Name = "lblFhyo5_3Kingaku35x2"
        Me.lblFhyo5_3Kingaku35x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku35x2.TabIndex = 1837
        Me.lblFhyo5_3Kingaku35x2.Text = "(⑩C+⑫C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku35x1
        '
        Me.lblFhyo5_3Kingaku35x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku35x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku35x1.Location = New System.Drawing.Point(2, 582)
        Me.lblFhyo5_3Kingaku35x1.Name = "lblFhyo5_3Kingaku35x1"
        Me.lblFhyo5_3Kingaku35x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku35x1.TabIndex = 1836
        Me.lblFhyo5_3Kingaku35x1.Text = "第四種事業及び第六種事業"
        '
        'txtFhyo5_3Kingaku33C
        '
        Me.txtFhyo5_3Kingaku33C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku33C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku33C.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku33C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku33C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku33C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku33C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku33C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku33C.Location = New System.Drawing.Point(675, 502)
        Me.txtFhyo5_3Kingaku33C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku33C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku33C.Name = "txtFhyo5_3Kingaku33C"
        Me.txtFhyo5_3Kingaku33C.ReadOnly = True
        Me.txtFhyo5_3Kingaku33C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku33C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku33C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku33C.TabIndex = 146
        Me.txtFhyo5_3Kingaku33C.TabStop = False
        Me.txtFhyo5_3Kingaku33C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku33C.Value = Nothing
        '
        'txtFhyo5_3Kingaku33B
        '
        Me.txtFhyo5_3Kingaku33B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku33B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku33B.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku33B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku33B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku33B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku33B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku33B.Location = New System.Drawing.Point(520, 502)
        Me.txtFhyo5_3Kingaku33B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku33B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku33B.Name = "txtFhyo5_3Kingaku33B"
        Me.txtFhyo5_3Kingaku33B.ReadOnly = True
        Me.txtFhyo5_3Kingaku33B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku33B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku33B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku33B.TabIndex = 145
        Me.txtFhyo5_3Kingaku33B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku33B.Value = Nothing
        '
        'txtFhyo5_3Kingaku33A
        '
        Me.txtFhyo5_3Kingaku33A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku33A.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku33A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku33A.Location = New System.Drawing.Point(365, 502)
        Me.txtFhyo5_3Kingaku33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku33A.Name = "txtFhyo5_3Kingaku33A"
        Me.txtFhyo5_3Kingaku33A.ReadOnly = True
        Me.txtFhyo5_3Kingaku33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku33A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku33A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku33A.TabIndex = 144
        Me.txtFhyo5_3Kingaku33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku33A.Value = Nothing
        '
        'lblFhyo5_3Kingaku33NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku33NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku33NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku33NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku33NoMaruKigo.Location = New System.Drawing.Point(339, 504)
        Me.lblFhyo5_3Kingaku33NoMaruKigo.Name = "lblFhyo5_3Kingaku33NoMaruKigo"
        Me.lblFhyo5_3Kingaku33NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku33NoMaruKigo.TabIndex = 1831
        Me.lblFhyo5_3Kingaku33NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku33NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku33No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku33No.Appearance = Appearance2
        Me.lblFhyo5_3Kingaku33No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku33No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku33No.Location = New System.Drawing.Point(338, 494)
        Me.lblFhyo5_3Kingaku33No.Name = "lblFhyo5_3Kingaku33No"
        Me.lblFhyo5_3Kingaku33No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku33No.TabIndex = 1830
        Me.lblFhyo5_3Kingaku33No.Text = "33"
        '
        'lblFhyo5_3Kingaku33x5
        '
        Me.lblFhyo5_3Kingaku33x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku33x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku33x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku33x5.Location = New System.Drawing.Point(186, 517)
        Me.lblFhyo5_3Kingaku33x5.Name = "lblFhyo5_3Kingaku33x5"
        Me.lblFhyo5_3Kingaku33x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku33x5.TabIndex = 1829
        Me.lblFhyo5_3Kingaku33x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku33x4
        '
        Me.lblFhyo5_3Kingaku33x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku33x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku33x4.Location = New System.Drawing.Point(188, 500)
        Me.lblFhyo5_3Kingaku33x4.Name = "lblFhyo5_3Kingaku33x4"
        Me.lblFhyo5_3Kingaku33x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku33x4.TabIndex = 1828
        Me.lblFhyo5_3Kingaku33x4.Text = "⑯×70%＋(⑬－⑯)×40%"
        '
        'lblFhyo5_3Kingaku33x3
        '
        Me.lblFhyo5_3Kingaku33x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku33x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku33x3.Location = New System.Drawing.Point(161, 511)
        Me.lblFhyo5_3Kingaku33x3.Name = "lblFhyo5_3Kingaku33x3"
        Me.lblFhyo5_3Kingaku33x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku33x3.TabIndex = 1827
        Me.lblFhyo5_3Kingaku33x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku33x2
        '
        Me.lblFhyo5_3Kingaku33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku33x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku33x2.Location = New System.Drawing.Point(15, 516)
        Me.lblFhyo5_3Kingaku33x2.Name = "lblFhyo5_3Kingaku33x2"
        Me.lblFhyo5_3Kingaku33x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku33x2.TabIndex = 1826
        Me.lblFhyo5_3Kingaku33x2.Text = "(⑨C+⑫C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku33x1
        '
        Me.lblFhyo5_3Kingaku33x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku33x1.Location = New System.Drawing.Point(2, 500)
        Me.lblFhyo5_3Kingaku33x1.Name = "lblFhyo5_3Kingaku33x1"
        Me.lblFhyo5_3Kingaku33x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku33x1.TabIndex = 1825
        Me.lblFhyo5_3Kingaku33x1.Text = "第三種事業及び第六種事業"
        '
        'txtFhyo5_3Kingaku30C
        '
        Me.txtFhyo5_3Kingaku30C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku30C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku30C.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku30C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku30C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku30C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku30C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku30C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku30C.Location = New System.Drawing.Point(675, 379)
        Me.txtFhyo5_3Kingaku30C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku30C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku30C.Name = "txtFhyo5_3Kingaku30C"
        Me.txtFhyo5_3Kingaku30C.ReadOnly = True
        Me.txtFhyo5_3Kingaku30C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku30C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku30C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku30C.TabIndex = 134
        Me.txtFhyo5_3Kingaku30C.TabStop = False
        Me.txtFhyo5_3Kingaku30C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku30C.Value = Nothing
        '
        'txtFhyo5_3Kingaku30B
        '
        Me.txtFhyo5_3Kingaku30B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku30B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku30B.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku30B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku30B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku30B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku30B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku30B.Location = New System.Drawing.Point(520, 379)
        Me.txtFhyo5_3Kingaku30B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku30B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku30B.Name = "txtFhyo5_3Kingaku30B"
        Me.txtFhyo5_3Kingaku30B.ReadOnly = True
        Me.txtFhyo5_3Kingaku30B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku30B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku30B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku30B.TabIndex = 133
        Me.txtFhyo5_3Kingaku30B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku30B.Value = Nothing
        '
        'txtFhyo5_3Kingaku30A
        '
        Me.txtFhyo5_3Kingaku30A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku30A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku30A.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku30A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku30A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku30A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku30A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku30A.Location = New System.Drawing.Point(365, 379)
        Me.txtFhyo5_3Kingaku30A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku30A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku30A.Name = "txtFhyo5_3Kingaku30A"
        Me.txtFhyo5_3Kingaku30A.ReadOnly = True
        Me.txtFhyo5_3Kingaku30A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku30A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku30A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku30A.TabIndex = 132
        Me.txtFhyo5_3Kingaku30A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku30A.Value = Nothing
        '
        'lblFhyo5_3Kingaku30NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku30NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku30NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku30NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku30NoMaruKigo.Location = New System.Drawing.Point(339, 381)
        Me.lblFhyo5_3Kingaku30NoMaruKigo.Name = "lblFhyo5_3Kingaku30NoMaruKigo"
        Me.lblFhyo5_3Kingaku30NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku30NoMaruKigo.TabIndex = 1820
        Me.lblFhyo5_3Kingaku30NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku30NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku30No
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku30No.Appearance = Appearance3
        Me.lblFhyo5_3Kingaku30No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku30No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku30No.Location = New System.Drawing.Point(338, 371)
        Me.lblFhyo5_3Kingaku30No.Name = "lblFhyo5_3Kingaku30No"
        Me.lblFhyo5_3Kingaku30No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku30No.TabIndex = 1819
        Me.lblFhyo5_3Kingaku30No.Text = "30"
        '
        'lblFhyo5_3Kingaku30x5
        '
        Me.lblFhyo5_3Kingaku30x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku30x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku30x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku30x5.Location = New System.Drawing.Point(186, 394)
        Me.lblFhyo5_3Kingaku30x5.Name = "lblFhyo5_3Kingaku30x5"
        Me.lblFhyo5_3Kingaku30x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku30x5.TabIndex = 1818
        Me.lblFhyo5_3Kingaku30x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku30x4
        '
        Me.lblFhyo5_3Kingaku30x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku30x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku30x4.Location = New System.Drawing.Point(188, 377)
        Me.lblFhyo5_3Kingaku30x4.Name = "lblFhyo5_3Kingaku30x4"
        Me.lblFhyo5_3Kingaku30x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku30x4.TabIndex = 1817
        Me.lblFhyo5_3Kingaku30x4.Text = "⑮×80%＋(⑬－⑮)×40%"
        '
        'lblFhyo5_3Kingaku30x3
        '
        Me.lblFhyo5_3Kingaku30x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku30x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku30x3.Location = New System.Drawing.Point(161, 388)
        Me.lblFhyo5_3Kingaku30x3.Name = "lblFhyo5_3Kingaku30x3"
        Me.lblFhyo5_3Kingaku30x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku30x3.TabIndex = 1816
        Me.lblFhyo5_3Kingaku30x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku30x2
        '
        Me.lblFhyo5_3Kingaku30x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku30x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku30x2.Location = New System.Drawing.Point(15, 393)
        Me.lblFhyo5_3Kingaku30x2.Name = "lblFhyo5_3Kingaku30x2"
        Me.lblFhyo5_3Kingaku30x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku30x2.TabIndex = 1815
        Me.lblFhyo5_3Kingaku30x2.Text = "(⑧C+⑫C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku30x1
        '
        Me.lblFhyo5_3Kingaku30x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku30x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku30x1.Location = New System.Drawing.Point(2, 377)
        Me.lblFhyo5_3Kingaku30x1.Name = "lblFhyo5_3Kingaku30x1"
        Me.lblFhyo5_3Kingaku30x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku30x1.TabIndex = 1814
        Me.lblFhyo5_3Kingaku30x1.Text = "第二種事業及び第六種事業"
        '
        'txtFhyo5_3Kingaku26C
        '
        Me.txtFhyo5_3Kingaku26C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku26C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku26C.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku26C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku26C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku26C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku26C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku26C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku26C.Location = New System.Drawing.Point(675, 214)
        Me.txtFhyo5_3Kingaku26C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku26C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku26C.Name = "txtFhyo5_3Kingaku26C"
        Me.txtFhyo5_3Kingaku26C.ReadOnly = True
        Me.txtFhyo5_3Kingaku26C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku26C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku26C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku26C.TabIndex = 118
        Me.txtFhyo5_3Kingaku26C.TabStop = False
        Me.txtFhyo5_3Kingaku26C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku26C.Value = Nothing
        '
        'txtFhyo5_3Kingaku26B
        '
        Me.txtFhyo5_3Kingaku26B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku26B.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku26B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku26B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku26B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku26B.Location = New System.Drawing.Point(520, 214)
        Me.txtFhyo5_3Kingaku26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku26B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku26B.Name = "txtFhyo5_3Kingaku26B"
        Me.txtFhyo5_3Kingaku26B.ReadOnly = True
        Me.txtFhyo5_3Kingaku26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku26B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku26B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku26B.TabIndex = 117
        Me.txtFhyo5_3Kingaku26B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku26B.Value = Nothing
        '
        'txtFhyo5_3Kingaku26A
        '
        Me.txtFhyo5_3Kingaku26A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku26A.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtFhyo5_3Kingaku26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku26A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku26A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku26A.Location = New System.Drawing.Point(365, 214)
        Me.txtFhyo5_3Kingaku26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    End Sub

End Class
