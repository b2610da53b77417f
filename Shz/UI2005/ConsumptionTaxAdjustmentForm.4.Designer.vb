Partial Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_2Kingaku36B
        '
        Me.txtFhyo5_2Kingaku36B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku36B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36B.Location = New System.Drawing.Point(502, 624)
        Me.txtFhyo5_2Kingaku36B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36B.Name = "txtFhyo5_2Kingaku36B"
        Me.txtFhyo5_2Kingaku36B.ReadOnly = True
        Me.txtFhyo5_2Kingaku36B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku36B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36B.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36B.TabIndex = 150
        Me.txtFhyo5_2Kingaku36B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku36B.Value = Nothing
        '
        'txtFhyo5_2Kingaku36A
        '
        Me.txtFhyo5_2Kingaku36A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku36A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku36A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36A.Location = New System.Drawing.Point(359, 624)
        Me.txtFhyo5_2Kingaku36A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36A.Name = "txtFhyo5_2Kingaku36A"
        Me.txtFhyo5_2Kingaku36A.ReadOnly = True
        Me.txtFhyo5_2Kingaku36A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku36A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36A.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36A.TabIndex = 149
        Me.txtFhyo5_2Kingaku36A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku36A.Value = Nothing
        '
        'lblFhyo5_2Kingaku36NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku36NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku36NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku36NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku36NoMaruKigo.Location = New System.Drawing.Point(339, 627)
        Me.lblFhyo5_2Kingaku36NoMaruKigo.Name = "lblFhyo5_2Kingaku36NoMaruKigo"
        Me.lblFhyo5_2Kingaku36NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku36NoMaruKigo.TabIndex = 1853
        Me.lblFhyo5_2Kingaku36NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku36NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku36No
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku36No.Appearance = Appearance12
        Me.lblFhyo5_2Kingaku36No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku36No.Location = New System.Drawing.Point(338, 617)
        Me.lblFhyo5_2Kingaku36No.Name = "lblFhyo5_2Kingaku36No"
        Me.lblFhyo5_2Kingaku36No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku36No.TabIndex = 1852
        Me.lblFhyo5_2Kingaku36No.Text = "36"
        '
        'lblFhyo5_2Kingaku36x5
        '
        Me.lblFhyo5_2Kingaku36x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku36x5.Location = New System.Drawing.Point(186, 640)
        Me.lblFhyo5_2Kingaku36x5.Name = "lblFhyo5_2Kingaku36x5"
        Me.lblFhyo5_2Kingaku36x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku36x5.TabIndex = 1851
        Me.lblFhyo5_2Kingaku36x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku36x4
        '
        Me.lblFhyo5_2Kingaku36x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku36x4.Location = New System.Drawing.Point(188, 623)
        Me.lblFhyo5_2Kingaku36x4.Name = "lblFhyo5_2Kingaku36x4"
        Me.lblFhyo5_2Kingaku36x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku36x4.TabIndex = 1850
        Me.lblFhyo5_2Kingaku36x4.Text = "⑱×50%＋(⑬－⑱)×40%"
        '
        'lblFhyo5_2Kingaku36x3
        '
        Me.lblFhyo5_2Kingaku36x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x3.Location = New System.Drawing.Point(161, 634)
        Me.lblFhyo5_2Kingaku36x3.Name = "lblFhyo5_2Kingaku36x3"
        Me.lblFhyo5_2Kingaku36x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku36x3.TabIndex = 1849
        Me.lblFhyo5_2Kingaku36x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku36x2
        '
        Me.lblFhyo5_2Kingaku36x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x2.Location = New System.Drawing.Point(15, 639)
        Me.lblFhyo5_2Kingaku36x2.Name = "lblFhyo5_2Kingaku36x2"
        Me.lblFhyo5_2Kingaku36x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku36x2.TabIndex = 1848
        Me.lblFhyo5_2Kingaku36x2.Text = "(⑪F+⑫F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku36x1
        '
        Me.lblFhyo5_2Kingaku36x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x1.Location = New System.Drawing.Point(2, 623)
        Me.lblFhyo5_2Kingaku36x1.Name = "lblFhyo5_2Kingaku36x1"
        Me.lblFhyo5_2Kingaku36x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku36x1.TabIndex = 1847
        Me.lblFhyo5_2Kingaku36x1.Text = "第五種事業及び第六種事業"
        '
        'txtFhyo5_2Kingaku35X
        '
        Me.txtFhyo5_2Kingaku35X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku35X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku35X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku35X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35X.Location = New System.Drawing.Point(788, 583)
        Me.txtFhyo5_2Kingaku35X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35X.Name = "txtFhyo5_2Kingaku35X"
        Me.txtFhyo5_2Kingaku35X.ReadOnly = True
        Me.txtFhyo5_2Kingaku35X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku35X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35X.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35X.TabIndex = 148
        Me.txtFhyo5_2Kingaku35X.TabStop = False
        Me.txtFhyo5_2Kingaku35X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35X.Value = Nothing
        '
        'txtFhyo5_2Kingaku35C
        '
        Me.txtFhyo5_2Kingaku35C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku35C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku35C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35C.Location = New System.Drawing.Point(645, 583)
        Me.txtFhyo5_2Kingaku35C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35C.Name = "txtFhyo5_2Kingaku35C"
        Me.txtFhyo5_2Kingaku35C.ReadOnly = True
        Me.txtFhyo5_2Kingaku35C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku35C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35C.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35C.TabIndex = 147
        Me.txtFhyo5_2Kingaku35C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35C.Value = Nothing
        '
        'txtFhyo5_2Kingaku35B
        '
        Me.txtFhyo5_2Kingaku35B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku35B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku35B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35B.Location = New System.Drawing.Point(502, 583)
        Me.txtFhyo5_2Kingaku35B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35B.Name = "txtFhyo5_2Kingaku35B"
        Me.txtFhyo5_2Kingaku35B.ReadOnly = True
        Me.txtFhyo5_2Kingaku35B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku35B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35B.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35B.TabIndex = 146
        Me.txtFhyo5_2Kingaku35B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35B.Value = Nothing
        '
        'txtFhyo5_2Kingaku35A
        '
        Me.txtFhyo5_2Kingaku35A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku35A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku35A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35A.Location = New System.Drawing.Point(359, 583)
        Me.txtFhyo5_2Kingaku35A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35A.Name = "txtFhyo5_2Kingaku35A"
        Me.txtFhyo5_2Kingaku35A.ReadOnly = True
        Me.txtFhyo5_2Kingaku35A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku35A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35A.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35A.TabIndex = 145
        Me.txtFhyo5_2Kingaku35A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35A.Value = Nothing
        '
        'lblFhyo5_2Kingaku35NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku35NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku35NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku35NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku35NoMaruKigo.Location = New System.Drawing.Point(339, 586)
        Me.lblFhyo5_2Kingaku35NoMaruKigo.Name = "lblFhyo5_2Kingaku35NoMaruKigo"
        Me.lblFhyo5_2Kingaku35NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku35NoMaruKigo.TabIndex = 1842
        Me.lblFhyo5_2Kingaku35NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku35NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku35No
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku35No.Appearance = Appearance13
        Me.lblFhyo5_2Kingaku35No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku35No.Location = New System.Drawing.Point(338, 576)
        Me.lblFhyo5_2Kingaku35No.Name = "lblFhyo5_2Kingaku35No"
        Me.lblFhyo5_2Kingaku35No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku35No.TabIndex = 1841
        Me.lblFhyo5_2Kingaku35No.Text = "35"
        '
        'lblFhyo5_2Kingaku35x5
        '
        Me.lblFhyo5_2Kingaku35x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku35x5.Location = New System.Drawing.Point(186, 599)
        Me.lblFhyo5_2Kingaku35x5.Name = "lblFhyo5_2Kingaku35x5"
        Me.lblFhyo5_2Kingaku35x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku35x5.TabIndex = 1840
        Me.lblFhyo5_2Kingaku35x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku35x4
        '
        Me.lblFhyo5_2Kingaku35x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku35x4.Location = New System.Drawing.Point(188, 582)
        Me.lblFhyo5_2Kingaku35x4.Name = "lblFhyo5_2Kingaku35x4"
        Me.lblFhyo5_2Kingaku35x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku35x4.TabIndex = 1839
        Me.lblFhyo5_2Kingaku35x4.Text = "⑰×60%＋(⑬－⑰)×40%"
        '
        'lblFhyo5_2Kingaku35x3
        '
        Me.lblFhyo5_2Kingaku35x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x3.Location = New System.Drawing.Point(161, 593)
        Me.lblFhyo5_2Kingaku35x3.Name = "lblFhyo5_2Kingaku35x3"
        Me.lblFhyo5_2Kingaku35x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku35x3.TabIndex = 1838
        Me.lblFhyo5_2Kingaku35x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku35x2
        '
        Me.lblFhyo5_2Kingaku35x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x2.Location = New System.Drawing.Point(15, 598)
        Me.lblFhyo5_2Kingaku35x2.Name = "lblFhyo5_2Kingaku35x2"
        Me.lblFhyo5_2Kingaku35x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku35x2.TabIndex = 1837
        Me.lblFhyo5_2Kingaku35x2.Text = "(⑩F+⑫F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku35x1
        '
        Me.lblFhyo5_2Kingaku35x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x1.Location = New System.Drawing.Point(2, 582)
        Me.lblFhyo5_2Kingaku35x1.Name = "lblFhyo5_2Kingaku35x1"
        Me.lblFhyo5_2Kingaku35x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku35x1.TabIndex = 1836
        Me.lblFhyo5_2Kingaku35x1.Text = "第四種事業及び第六種事業"
        '
        'txtFhyo5_2Kingaku33X
        '
        Me.txtFhyo5_2Kingaku33X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku33X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku33X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku33X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33X.Location = New System.Drawing.Point(788, 501)
        Me.txtFhyo5_2Kingaku33X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33X.Name = "txtFhyo5_2Kingaku33X"
        Me.txtFhyo5_2Kingaku33X.ReadOnly = True
        Me.txtFhyo5_2Kingaku33X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku33X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33X.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33X.TabIndex = 140
        Me.txtFhyo5_2Kingaku33X.TabStop = False
        Me.txtFhyo5_2Kingaku33X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33X.Value = Nothing
        '
        'txtFhyo5_2Kingaku33C
        '
        Me.txtFhyo5_2Kingaku33C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku33C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku33C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33C.Location = New System.Drawing.Point(645, 501)
        Me.txtFhyo5_2Kingaku33C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33C.Name = "txtFhyo5_2Kingaku33C"
        Me.txtFhyo5_2Kingaku33C.ReadOnly = True
        Me.txtFhyo5_2Kingaku33C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku33C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33C.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33C.TabIndex = 139
        Me.txtFhyo5_2Kingaku33C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33C.Value = Nothing
        '
        'txtFhyo5_2Kingaku33B
        '
        Me.txtFhyo5_2Kingaku33B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku33B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku33B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33B.Location = New System.Drawing.Point(502, 501)
        Me.txtFhyo5_2Kingaku33B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33B.Name = "txtFhyo5_2Kingaku33B"
        Me.txtFhyo5_2Kingaku33B.ReadOnly = True
        Me.txtFhyo5_2Kingaku33B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku33B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33B.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33B.TabIndex = 138
        Me.txtFhyo5_2Kingaku33B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33B.Value = Nothing
        '
        'txtFhyo5_2Kingaku33A
        '
        Me.txtFhyo5_2Kingaku33A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33A.Location = New System.Drawing.Point(359, 501)
        Me.txtFhyo5_2Kingaku33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33A.Name = "txtFhyo5_2Kingaku33A"
        Me.txtFhyo5_2Kingaku33A.ReadOnly = True
        Me.txtFhyo5_2Kingaku33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku33A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33A.Spin = New GrapeCity.Win.Input.Spin(CType(0, UShort), CType(1, UShort), True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33A.TabIndex = 137
        Me.txtFhyo5_2Kingaku33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33A.Value = Nothing
        '
        'lblFhyo5_2Kingaku33NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku33NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku33NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku33NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku33NoMaruKigo.Location = New System.Drawing.Point(339, 504)
        Me.lblFhyo5_2Kingaku33NoMaruKigo.Name = "lblFhyo5_2Kingaku33NoMaruKigo"
        Me.lblFhyo5_2Kingaku33NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku33NoMaruKigo.TabIndex = 1831
        Me.lblFhyo5_2Kingaku33NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku33NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
    End Sub

End Class
