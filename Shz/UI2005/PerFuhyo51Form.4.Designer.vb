Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_1Kingaku36F
        '
        Me.txtFhyo5_1Kingaku36F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku36F.Name = "txtFhyo5_1Kingaku36F"
        Me.txtFhyo5_1Kingaku36F.ReadOnly = True
        Me.txtFhyo5_1Kingaku36F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku36F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku36F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku36F.TabIndex = 158
        Me.txtFhyo5_1Kingaku36F.TabStop = False
        Me.txtFhyo5_1Kingaku36F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku36F.Value = Nothing
        '
        'txtFhyo5_1Kingaku36E
        '
        Me.txtFhyo5_1Kingaku36E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku36E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku36E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku36E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku36E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku36E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku36E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku36E.Location = New System.Drawing.Point(645, 624)
        Me.txtFhyo5_1Kingaku36E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku36E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku36E.Name = "txtFhyo5_1Kingaku36E"
        Me.txtFhyo5_1Kingaku36E.ReadOnly = True
        Me.txtFhyo5_1Kingaku36E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku36E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku36E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku36E.TabIndex = 157
        Me.txtFhyo5_1Kingaku36E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku36E.Value = Nothing
        '
        'txtFhyo5_1Kingaku36D
        '
        Me.txtFhyo5_1Kingaku36D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku36D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku36D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku36D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku36D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku36D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku36D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku36D.Location = New System.Drawing.Point(502, 624)
        Me.txtFhyo5_1Kingaku36D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku36D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku36D.Name = "txtFhyo5_1Kingaku36D"
        Me.txtFhyo5_1Kingaku36D.ReadOnly = True
        Me.txtFhyo5_1Kingaku36D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku36D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku36D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku36D.TabIndex = 156
        Me.txtFhyo5_1Kingaku36D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku36D.Value = Nothing
        '
        'lblFhyo5_1Kingaku36NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku36NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku36NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku36NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku36NoMaruKigo.Location = New System.Drawing.Point(339, 627)
        Me.lblFhyo5_1Kingaku36NoMaruKigo.Name = "lblFhyo5_1Kingaku36NoMaruKigo"
        Me.lblFhyo5_1Kingaku36NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku36NoMaruKigo.TabIndex = 1853
        Me.lblFhyo5_1Kingaku36NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku36NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku36No
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku36No.Appearance = appearance13
        Me.lblFhyo5_1Kingaku36No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku36No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku36No.Location = New System.Drawing.Point(338, 617)
        Me.lblFhyo5_1Kingaku36No.Name = "lblFhyo5_1Kingaku36No"
        Me.lblFhyo5_1Kingaku36No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku36No.TabIndex = 1852
        Me.lblFhyo5_1Kingaku36No.Text = "36"
        '
        'lblFhyo5_1Kingaku36x5
        '
        Me.lblFhyo5_1Kingaku36x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku36x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku36x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku36x5.Location = New System.Drawing.Point(186, 640)
        Me.lblFhyo5_1Kingaku36x5.Name = "lblFhyo5_1Kingaku36x5"
        Me.lblFhyo5_1Kingaku36x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku36x5.TabIndex = 1851
        Me.lblFhyo5_1Kingaku36x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku36x4
        '
        Me.lblFhyo5_1Kingaku36x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku36x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku36x4.Location = New System.Drawing.Point(188, 623)
        Me.lblFhyo5_1Kingaku36x4.Name = "lblFhyo5_1Kingaku36x4"
        Me.lblFhyo5_1Kingaku36x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku36x4.TabIndex = 1850
        Me.lblFhyo5_1Kingaku36x4.Text = "⑱×50%＋(⑬－⑱)×40%"
        '
        'lblFhyo5_1Kingaku36x3
        '
        Me.lblFhyo5_1Kingaku36x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku36x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku36x3.Location = New System.Drawing.Point(161, 634)
        Me.lblFhyo5_1Kingaku36x3.Name = "lblFhyo5_1Kingaku36x3"
        Me.lblFhyo5_1Kingaku36x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku36x3.TabIndex = 1849
        Me.lblFhyo5_1Kingaku36x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku36x2
        '
        Me.lblFhyo5_1Kingaku36x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku36x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku36x2.Location = New System.Drawing.Point(15, 639)
        Me.lblFhyo5_1Kingaku36x2.Name = "lblFhyo5_1Kingaku36x2"
        Me.lblFhyo5_1Kingaku36x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku36x2.TabIndex = 1848
        Me.lblFhyo5_1Kingaku36x2.Text = "(⑪F+⑫F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku36x1
        '
        Me.lblFhyo5_1Kingaku36x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku36x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku36x1.Location = New System.Drawing.Point(2, 623)
        Me.lblFhyo5_1Kingaku36x1.Name = "lblFhyo5_1Kingaku36x1"
        Me.lblFhyo5_1Kingaku36x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku36x1.TabIndex = 1847
        Me.lblFhyo5_1Kingaku36x1.Text = "第五種事業及び第六種事業"
        '
        'txtFhyo5_1Kingaku35F
        '
        Me.txtFhyo5_1Kingaku35F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku35F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku35F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku35F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku35F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku35F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35F.Location = New System.Drawing.Point(788, 583)
        Me.txtFhyo5_1Kingaku35F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku35F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku35F.Name = "txtFhyo5_1Kingaku35F"
        Me.txtFhyo5_1Kingaku35F.ReadOnly = True
        Me.txtFhyo5_1Kingaku35F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku35F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku35F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35F.TabIndex = 154
        Me.txtFhyo5_1Kingaku35F.TabStop = False
        Me.txtFhyo5_1Kingaku35F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku35F.Value = Nothing
        '
        'txtFhyo5_1Kingaku35E
        '
        Me.txtFhyo5_1Kingaku35E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku35E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku35E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku35E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku35E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35E.Location = New System.Drawing.Point(645, 583)
        Me.txtFhyo5_1Kingaku35E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku35E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku35E.Name = "txtFhyo5_1Kingaku35E"
        Me.txtFhyo5_1Kingaku35E.ReadOnly = True
        Me.txtFhyo5_1Kingaku35E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku35E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku35E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35E.TabIndex = 153
        Me.txtFhyo5_1Kingaku35E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku35E.Value = Nothing
        '
        'txtFhyo5_1Kingaku35D
        '
        Me.txtFhyo5_1Kingaku35D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku35D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku35D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku35D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku35D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku35D.Location = New System.Drawing.Point(502, 583)
        Me.txtFhyo5_1Kingaku35D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku35D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku35D.Name = "txtFhyo5_1Kingaku35D"
        Me.txtFhyo5_1Kingaku35D.ReadOnly = True
        Me.txtFhyo5_1Kingaku35D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku35D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku35D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku35D.TabIndex = 152
        Me.txtFhyo5_1Kingaku35D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku35D.Value = Nothing
        '
        'lblFhyo5_1Kingaku35NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku35NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku35NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku35NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku35NoMaruKigo.Location = New System.Drawing.Point(339, 586)
        Me.lblFhyo5_1Kingaku35NoMaruKigo.Name = "lblFhyo5_1Kingaku35NoMaruKigo"
        Me.lblFhyo5_1Kingaku35NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku35NoMaruKigo.TabIndex = 1842
        Me.lblFhyo5_1Kingaku35NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku35NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku35No
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku35No.Appearance = appearance14
        Me.lblFhyo5_1Kingaku35No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku35No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku35No.Location = New System.Drawing.Point(338, 576)
        Me.lblFhyo5_1Kingaku35No.Name = "lblFhyo5_1Kingaku35No"
        Me.lblFhyo5_1Kingaku35No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku35No.TabIndex = 1841
        Me.lblFhyo5_1Kingaku35No.Text = "35"
        '
        'lblFhyo5_1Kingaku35x5
        '
        Me.lblFhyo5_1Kingaku35x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku35x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku35x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku35x5.Location = New System.Drawing.Point(186, 599)
        Me.lblFhyo5_1Kingaku35x5.Name = "lblFhyo5_1Kingaku35x5"
        Me.lblFhyo5_1Kingaku35x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku35x5.TabIndex = 1840
        Me.lblFhyo5_1Kingaku35x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku35x4
        '
        Me.lblFhyo5_1Kingaku35x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku35x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku35x4.Location = New System.Drawing.Point(188, 582)
        Me.lblFhyo5_1Kingaku35x4.Name = "lblFhyo5_1Kingaku35x4"
        Me.lblFhyo5_1Kingaku35x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku35x4.TabIndex = 1839
        Me.lblFhyo5_1Kingaku35x4.Text = "⑰×60%＋(⑬－⑰)×40%"
        '
        'lblFhyo5_1Kingaku35x3
        '
        Me.lblFhyo5_1Kingaku35x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku35x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku35x3.Location = New System.Drawing.Point(161, 593)
        Me.lblFhyo5_1Kingaku35x3.Name = "lblFhyo5_1Kingaku35x3"
        Me.lblFhyo5_1Kingaku35x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku35x3.TabIndex = 1838
        Me.lblFhyo5_1Kingaku35x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku35x2
        '
        Me.lblFhyo5_1Kingaku35x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku35x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku35x2.Location = New System.Drawing.Point(15, 598)
        Me.lblFhyo5_1Kingaku35x2.Name = "lblFhyo5_1Kingaku35x2"
        Me.lblFhyo5_1Kingaku35x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku35x2.TabIndex = 1837
        Me.lblFhyo5_1Kingaku35x2.Text = "(⑩F+⑫F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku35x1
        '
        Me.lblFhyo5_1Kingaku35x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku35x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku35x1.Location = New System.Drawing.Point(2, 582)
        Me.lblFhyo5_1Kingaku35x1.Name = "lblFhyo5_1Kingaku35x1"
        Me.lblFhyo5_1Kingaku35x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku35x1.TabIndex = 1836
        Me.lblFhyo5_1Kingaku35x1.Text = "第四種事業及び第六種事業"
        '
        'txtFhyo5_1Kingaku33F
        '
        Me.txtFhyo5_1Kingaku33F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku33F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku33F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku33F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku33F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku33F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku33F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku33F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku33F.Location = New System.Drawing.Point(788, 501)
        Me.txtFhyo5_1Kingaku33F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku33F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku33F.Name = "txtFhyo5_1Kingaku33F"
        Me.txtFhyo5_1Kingaku33F.ReadOnly = True
        Me.txtFhyo5_1Kingaku33F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku33F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku33F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku33F.TabIndex = 146
        Me.txtFhyo5_1Kingaku33F.TabStop = False
        Me.txtFhyo5_1Kingaku33F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku33F.Value = Nothing
        '
        'txtFhyo5_1Kingaku33E
        '
        Me.txtFhyo5_1Kingaku33E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku33E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku33E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku33E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku33E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku33E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku33E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku33E.Location = New System.Drawing.Point(645, 501)
        Me.txtFhyo5_1Kingaku33E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku33E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku33E.Name = "txtFhyo5_1Kingaku33E"
        Me.txtFhyo5_1Kingaku33E.ReadOnly = True
        Me.txtFhyo5_1Kingaku33E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku33E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku33E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku33E.TabIndex = 145
        Me.txtFhyo5_1Kingaku33E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku33E.Value = Nothing
        '
        'txtFhyo5_1Kingaku33D
        '
        Me.txtFhyo5_1Kingaku33D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku33D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku33D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku33D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku33D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku33D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku33D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku33D.Location = New System.Drawing.Point(502, 501)
        Me.txtFhyo5_1Kingaku33D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku33D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku33D.Name = "txtFhyo5_1Kingaku33D"
        Me.txtFhyo5_1Kingaku33D.ReadOnly = True
        Me.txtFhyo5_1Kingaku33D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku33D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku33D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku33D.TabIndex = 144
        Me.txtFhyo5_1Kingaku33D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku33D.Value = Nothing
        '
        'lblFhyo5_1Kingaku33NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku33NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku33NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku33NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku33NoMaruKigo.Location = New System.Drawing.Point(339, 504)
        Me.lblFhyo5_1Kingaku33NoMaruKigo.Name = "lblFhyo5_1Kingaku33NoMaruKigo"
        Me.lblFhyo5_1Kingaku33NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku33NoMaruKigo.TabIndex = 1831
        Me.lblFhyo5_1Kingaku33NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku33NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku33No
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku33No.Appearance = appearance15
        Me.lblFhyo5_1Kingaku33No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku33No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku33No.Location = New System.Drawing.Point(338, 494)
        Me.lblFhyo5_1Kingaku33No.Name = "lblFhyo5_1Kingaku33No"
        Me.lblFhyo5_1Kingaku33No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku33No.TabIndex = 1830
        Me.lblFhyo5_1Kingaku33No.Text = "33"
        '
        'lblFhyo5_1Kingaku33x5
        '
        Me.lblFhyo5_1Kingaku33x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku33x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku33x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku33x5.Location = New System.Drawing.Point(186, 517)
        Me.lblFhyo5_1Kingaku33x5.Name = "lblFhyo5_1Kingaku33x5"
        Me.lblFhyo5_1Kingaku33x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku33x5.TabIndex = 1829
        Me.lblFhyo5_1Kingaku33x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku33x4
        '
        Me.lblFhyo5_1Kingaku33x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku33x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku33x4.Location = New System.Drawing.Point(188, 500)
        Me.lblFhyo5_1Kingaku33x4.Name = "lblFhyo5_1Kingaku33x4"
        Me.lblFhyo5_1Kingaku33x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku33x4.TabIndex = 1828
        Me.lblFhyo5_1Kingaku33x4.Text = "⑯×70%＋(⑬－⑯)×40%"
        '
        'lblFhyo5_1Kingaku33x3
        '
        Me.lblFhyo5_1Kingaku33x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku33x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku33x3.Location = New System.Drawing.Point(161, 511)
        Me.lblFhyo5_1Kingaku33x3.Name = "lblFhyo5_1Kingaku33x3"
        Me.lblFhyo5_1Kingaku33x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku33x3.TabIndex = 1827
        Me.lblFhyo5_1Kingaku33x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku33x2
        '
        Me.lblFhyo5_1Kingaku33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku33x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku33x2.Location = New System.Drawing.Point(15, 516)
        Me.lblFhyo5_1Kingaku33x2.Name = "lblFhyo5_1Kingaku33x2"
        Me.lblFhyo5_1Kingaku33x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku33x2.TabIndex = 1826
        Me.lblFhyo5_1Kingaku33x2.Text = "(⑨F+⑫F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku33x1
        '
        Me.lblFhyo5_1Kingaku33x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku33x1.Location = New System.Drawing.Point(2, 500)
        Me.lblFhyo5_1Kingaku33x1.Name = "lblFhyo5_1Kingaku33x1"
        Me.lblFhyo5_1Kingaku33x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku33x1.TabIndex = 1825
    End Sub

#End Region

End Class
