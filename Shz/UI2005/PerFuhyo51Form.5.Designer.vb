Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblFhyo5_1Kingaku33x1
        '
        Me.lblFhyo5_1Kingaku33x1.Text = "第三種事業及び第六種事業"
        '
        'txtFhyo5_1Kingaku30F
        '
        Me.txtFhyo5_1Kingaku30F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku30F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku30F.ClearAction = GrapeCity.Win.Input.ClearAction.MinValueIfRangeErrorRequired
        Me.txtFhyo5_1Kingaku30F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku30F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku30F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku30F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku30F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku30F.Location = New System.Drawing.Point(788, 378)
        Me.txtFhyo5_1Kingaku30F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku30F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku30F.Name = "txtFhyo5_1Kingaku30F"
        Me.txtFhyo5_1Kingaku30F.ReadOnly = True
        Me.txtFhyo5_1Kingaku30F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Commit, GrapeCity.Win.Input.KeyActions.NextControl})
        Me.txtFhyo5_1Kingaku30F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku30F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinKeyAction.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku30F.TabIndex = 134
        Me.txtFhyo5_1Kingaku30F.TabStop = False
        Me.txtFhyo5_1Kingaku30F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku30F.Value = Nothing
        '
        'txtFhyo5_1Kingaku30E
        '
        Me.txtFhyo5_1Kingaku30E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku30E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku30E.ClearAction = GrapeCity.Win.Input.ClearAction.MinValueIfRangeErrorRequired
        Me.txtFhyo5_1Kingaku30E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku30E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku30E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku30E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku30E.Location = New System.Drawing.Point(645, 378)
        Me.txtFhyo5_1Kingaku30E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku30E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku30E.Name = "txtFhyo5_1Kingaku30E"
        Me.txtFhyo5_1Kingaku30E.ReadOnly = True
        Me.txtFhyo5_1Kingaku30E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Commit, GrapeCity.Win.Input.KeyActions.NextControl})
        Me.txtFhyo5_1Kingaku30E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku30E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinKeyAction.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku30E.TabIndex = 133
        Me.txtFhyo5_1Kingaku30E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku30E.Value = Nothing
        '
        'txtFhyo5_1Kingaku30D
        '
        Me.txtFhyo5_1Kingaku30D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku30D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku30D.ClearAction = GrapeCity.Win.Input.ClearAction.MinValueIfRangeErrorRequired
        Me.txtFhyo5_1Kingaku30D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku30D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku30D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku30D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku30D.Location = New System.Drawing.Point(502, 378)
        Me.txtFhyo5_1Kingaku30D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku30D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku30D.Name = "txtFhyo5_1Kingaku30D"
        Me.txtFhyo5_1Kingaku30D.ReadOnly = True
        Me.txtFhyo5_1Kingaku30D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Commit, GrapeCity.Win.Input.KeyActions.NextControl})
        Me.txtFhyo5_1Kingaku30D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku30D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinKeyAction.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku30D.TabIndex = 132
        Me.txtFhyo5_1Kingaku30D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku30D.Value = Nothing
        '
        'lblFhyo5_1Kingaku30NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku30NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku30NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku30NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku30NoMaruKigo.Location = New System.Drawing.Point(339, 381)
        Me.lblFhyo5_1Kingaku30NoMaruKigo.Name = "lblFhyo5_1Kingaku30NoMaruKigo"
        Me.lblFhyo5_1Kingaku30NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku30NoMaruKigo.TabIndex = 1820
        Me.lblFhyo5_1Kingaku30NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku30NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku30No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku30No.Appearance = Appearance1
        Me.lblFhyo5_1Kingaku30No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku30No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku30No.Location = New System.Drawing.Point(338, 371)
        Me.lblFhyo5_1Kingaku30No.Name = "lblFhyo5_1Kingaku30No"
        Me.lblFhyo5_1Kingaku30No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku30No.TabIndex = 1819
        Me.lblFhyo5_1Kingaku30No.Text = "30"
        '
        'lblFhyo5_1Kingaku30x5
        '
        Me.lblFhyo5_1Kingaku30x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku30x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku30x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku30x5.Location = New System.Drawing.Point(186, 394)
        Me.lblFhyo5_1Kingaku30x5.Name = "lblFhyo5_1Kingaku30x5"
        Me.lblFhyo5_1Kingaku30x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku30x5.TabIndex = 1818
        Me.lblFhyo5_1Kingaku30x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku30x4
        '
        Me.lblFhyo5_1Kingaku30x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku30x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku30x4.Location = New System.Drawing.Point(188, 377)
        Me.lblFhyo5_1Kingaku30x4.Name = "lblFhyo5_1Kingaku30x4"
        Me.lblFhyo5_1Kingaku30x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku30x4.TabIndex = 1817
        Me.lblFhyo5_1Kingaku30x4.Text = "⑮×80%＋(⑬－⑮)×40%"
        '
        'lblFhyo5_1Kingaku30x3
        '
        Me.lblFhyo5_1Kingaku30x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku30x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku30x3.Location = New System.Drawing.Point(161, 388)
        Me.lblFhyo5_1Kingaku30x3.Name = "lblFhyo5_1Kingaku30x3"
        Me.lblFhyo5_1Kingaku30x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku30x3.TabIndex = 1816
        Me.lblFhyo5_1Kingaku30x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku30x2
        '
        Me.lblFhyo5_1Kingaku30x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku30x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku30x2.Location = New System.Drawing.Point(15, 393)
        Me.lblFhyo5_1Kingaku30x2.Name = "lblFhyo5_1Kingaku30x2"
        Me.lblFhyo5_1Kingaku30x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku30x2.TabIndex = 1815
        Me.lblFhyo5_1Kingaku30x2.Text = "(⑧F+⑫F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku30x1
        '
        Me.lblFhyo5_1Kingaku30x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku30x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku30x1.Location = New System.Drawing.Point(2, 377)
        Me.lblFhyo5_1Kingaku30x1.Name = "lblFhyo5_1Kingaku30x1"
        Me.lblFhyo5_1Kingaku30x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku30x1.TabIndex = 1814
        Me.lblFhyo5_1Kingaku30x1.Text = "第二種事業及び第六種事業"
        '
        'txtFhyo5_1Kingaku26F
        '
        Me.txtFhyo5_1Kingaku26F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku26F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku26F.ClearAction = GrapeCity.Win.Input.ClearAction.MinValueIfRangeErrorRequired
        Me.txtFhyo5_1Kingaku26F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku26F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku26F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku26F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku26F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku26F.Location = New System.Drawing.Point(788, 214)
        Me.txtFhyo5_1Kingaku26F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku26F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku26F.Name = "txtFhyo5_1Kingaku26F"
        Me.txtFhyo5_1Kingaku26F.ReadOnly = True
        Me.txtFhyo5_1Kingaku26F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Commit, GrapeCity.Win.Input.KeyActions.NextControl})
        Me.txtFhyo5_1Kingaku26F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku26F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinKeyAction.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku26F.TabIndex = 118
        Me.txtFhyo5_1Kingaku26F.TabStop = False
        Me.txtFhyo5_1Kingaku26F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku26F.Value = Nothing
        '
        'txtFhyo5_1Kingaku26E
        '
        Me.txtFhyo5_1Kingaku26E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku26E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku26E.ClearAction = GrapeCity.Win.Input.ClearAction.MinValueIfRangeErrorRequired
        Me.txtFhyo5_1Kingaku26E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku26E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku26E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku26E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku26E.Location = New System.Drawing.Point(645, 214)
        Me.txtFhyo5_1Kingaku26E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku26E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku26E.Name = "txtFhyo5_1Kingaku26E"
        Me.txtFhyo5_1Kingaku26E.ReadOnly = True
        Me.txtFhyo5_1Kingaku26E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Commit, GrapeCity.Win.Input.KeyActions.NextControl})
        Me.txtFhyo5_1Kingaku26E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku26E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinKeyAction.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku26E.TabIndex = 117
        Me.txtFhyo5_1Kingaku26E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku26E.Value = Nothing
        '
        'txtFhyo5_1Kingaku26D
        '
        Me.txtFhyo5_1Kingaku26D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku26D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku26D.ClearAction = GrapeCity.Win.Input.ClearAction.MinValueIfRangeErrorRequired
        Me.txtFhyo5_1Kingaku26D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku26D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku26D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku26D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku26D.Location = New System.Drawing.Point(502, 214)
        Me.txtFhyo5_1Kingaku26D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku26D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku26D.Name = "txtFhyo5_1Kingaku26D"
        Me.txtFhyo5_1Kingaku26D.ReadOnly = True
        Me.txtFhyo5_1Kingaku26D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Commit, GrapeCity.Win.Input.KeyActions.NextControl})
        Me.txtFhyo5_1Kingaku26D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku26D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinKeyAction.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EditControl, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku26D.TabIndex = 116
        Me.txtFhyo5_1Kingaku26D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku26D.Value = Nothing
        '
        'lblFhyo5_1Kingaku26NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku26NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku26NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku26NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku26NoMaruKigo.Location = New System.Drawing.Point(339, 217)
        Me.lblFhyo5_1Kingaku26NoMaruKigo.Name = "lblFhyo5_1Kingaku26NoMaruKigo"
        Me.lblFhyo5_1Kingaku26NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku26NoMaruKigo.TabIndex = 1809
        Me.lblFhyo5_1Kingaku26NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku26NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku26No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku26No.Appearance = Appearance2
        Me.lblFhyo5_1Kingaku26No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku26No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku26No.Location = New System.Drawing.Point(338, 207)
        Me.lblFhyo5_1Kingaku26No.Name = "lblFhyo5_1Kingaku26No"
        Me.lblFhyo5_1Kingaku26No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku26No.TabIndex = 1808
        Me.lblFhyo5_1Kingaku26No.Text = "26"
        '
        'lblFhyo5_1Kingaku26x5
        '
        Me.lblFhyo5_1Kingaku26x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku26x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku26x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku26x5.Location = New System.Drawing.Point(186, 231)
        Me.lblFhyo5_1Kingaku26x5.Name = "lblFhyo5_1Kingaku26x5"
        Me.lblFhyo5_1Kingaku26x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku26x5.TabIndex = 1807
        Me.lblFhyo5_1Kingaku26x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku26x4
        '
        Me.lblFhyo5_1Kingaku26x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku26x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku26x4.Location = New System.Drawing.Point(188, 212)
        Me.lblFhyo5_1Kingaku26x4.Name = "lblFhyo5_1Kingaku26x4"
        Me.lblFhyo5_1Kingaku26x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku26x4.TabIndex = 1806
        Me.lblFhyo5_1Kingaku26x4.Text = "⑭×90%＋(⑬－⑭)×40%"
        '
        'lblFhyo5_1Kingaku26x3
        '
        Me.lblFhyo5_1Kingaku26x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku26x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku26x3.Location = New System.Drawing.Point(161, 224)
        Me.lblFhyo5_1Kingaku26x3.Name = "lblFhyo5_1Kingaku26x3"
        Me.lblFhyo5_1Kingaku26x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku26x3.TabIndex = 1805
        Me.lblFhyo5_1Kingaku26x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku26x2
        '
        Me.lblFhyo5_1Kingaku26x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku26x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku26x2.Location = New System.Drawing.Point(15, 229)
        Me.lblFhyo5_1Kingaku26x2.Name = "lblFhyo5_1Kingaku26x2"
        Me.lblFhyo5_1Kingaku26x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku26x2.TabIndex = 1804
        Me.lblFhyo5_1Kingaku26x2.Text = "(⑦F+⑫F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku26x1
        '
        Me.lblFhyo5_1Kingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku26x1.Location = New System.Drawing.Point(2, 213)
        Me.lblFhyo5_1Kingaku26x1.Name = "lblFhyo5_1Kingaku26x1"
        Me.lblFhyo5_1Kingaku26x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku26x1.TabIndex = 1803
        Me.lblFhyo5_1Kingaku26x1.Text = "第一種事業及び第六種事業"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Framework.UI.JalnorexLine.LineTypes.f8
        Me.JalnorexLine114.Location = New System.Drawing.Point(0, 616)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine114.TabIndex = 1802
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Framework.UI.JalnorexLine.LineTypes.f8
        Me.JalnorexLine113.Location = New System.Drawing.Point(0, 575)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine113.TabIndex = 1801
        Me.JalnorexLine113.TabStop = False
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Framework.UI.JalnorexLine.LineTypes.f8
        Me.JalnorexLine112.Location = New System.Drawing.Point(0, 534)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine112.TabIndex = 1800
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Framework.UI.JalnorexLine.LineTypes.f8
        Me.JalnorexLine111.Location = New System.Drawing.Point(0, 493)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine111.TabIndex = 1799
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Framework.UI.JalnorexLine.LineTypes.f8
        Me.JalnorexLine110.Location = New System.Drawing.Point(0, 452)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine110.TabIndex = 1798
        Me.JalnorexLine110.TabStop = False
        '
        'lblFhyo5_1Kingaku22NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku22NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku22NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku22NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku22NoMaruKigo.Location = New System.Drawing.Point(339, 53)
        Me.lblFhyo5_1Kingaku22NoMaruKigo.Name = "lblFhyo5_1Kingaku22NoMaruKigo"
        Me.lblFhyo5_1Kingaku22NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku22NoMaruKigo.TabIndex = 1797
        Me.lblFhyo5_1Kingaku22NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku22NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblInput3Sub3x3x2KbnXUnit1
        '
        Me.lblInput3Sub3x3x2KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnXUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x3x2KbnXUnit1.Name = "lblInput3Sub3x3x2KbnXUnit1"
        Me.lblInput3Sub3x3x2KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnXUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x2KbnXUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnDUnit1
        '
        Me.lblInput3Sub3x3x2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnDUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x3x2KbnDUnit1.Name = "lblInput3Sub3x3x2KbnDUnit1"
        Me.lblInput3Sub3x3x2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnDUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x2KbnDUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnEUnit1
        '
        Me.lblInput3Sub3x3x2KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnEUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x3x2KbnEUnit1.Name = "lblInput3Sub3x3x2KbnEUnit1"
        Me.lblInput3Sub3x3x2KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnEUnit1.TabIndex = 1794
        Me.lblInput3Sub3x3x2KbnEUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnFUnit1
        '
        Me.lblInput3Sub3x3x2KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnFUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x3x2KbnFUnit1.Name = "lblInput3Sub3x3x2KbnFUnit1"
        Me.lblInput3Sub3x3x2KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnFUnit1.TabIndex = 1793
        Me.lblInput3Sub3x3x2KbnFUnit1.Text = "円"
        '
        'lblFhyo5_1Kingaku34NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku34NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku34NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku34NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku34NoMaruKigo.Location = New System.Drawing.Point(339, 545)
        Me.lblFhyo5_1Kingaku34NoMaruKigo.Name = "lblFhyo5_1Kingaku34NoMaruKigo"
        Me.lblFhyo5_1Kingaku34NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku34NoMaruKigo.TabIndex = 789
        Me.lblFhyo5_1Kingaku34NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku34NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku32NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku32NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku32NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku32NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku32NoMaruKigo.Location = New System.Drawing.Point(339, 463)
        Me.lblFhyo5_1Kingaku32NoMaruKigo.Name = "lblFhyo5_1Kingaku32NoMaruKigo"
        Me.lblFhyo5_1Kingaku32NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku32NoMaruKigo.TabIndex = 788
        Me.lblFhyo5_1Kingaku32NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku32NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku31NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku31NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku31NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku31NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku31NoMaruKigo.Location = New System.Drawing.Point(339, 422)
        Me.lblFhyo5_1Kingaku31NoMaruKigo.Name = "lblFhyo5_1Kingaku31NoMaruKigo"
        Me.lblFhyo5_1Kingaku31NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku31NoMaruKigo.TabIndex = 787
        Me.lblFhyo5_1Kingaku31NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku31NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku29NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku29NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku29NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku29NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku29NoMaruKigo.Location = New System.Drawing.Point(339, 340)
        Me.lblFhyo5_1Kingaku29NoMaruKigo.Name = "lblFhyo5_1Kingaku29NoMaruKigo"
        Me.lblFhyo5_1Kingaku29NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku29NoMaruKigo.TabIndex = 786
        Me.lblFhyo5_1Kingaku29NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku29NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku28NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku28NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku28NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku28NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku28NoMaruKigo.Location = New System.Drawing.Point(339, 299)
        Me.lblFhyo5_1Kingaku28NoMaruKigo.Name = "lblFhyo5_1Kingaku28NoMaruKigo"
        Me.lblFhyo5_1Kingaku28NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku28NoMaruKigo.TabIndex = 785
        Me.lblFhyo5_1Kingaku28NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku28NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku27NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku27NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku27NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku27NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku27NoMaruKigo.Location = New System.Drawing.Point(339, 259)
        Me.lblFhyo5_1Kingaku27NoMaruKigo.Name = "lblFhyo5_1Kingaku27NoMaruKigo"
        Me.lblFhyo5_1Kingaku27NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku27NoMaruKigo.TabIndex = 784
        Me.lblFhyo5_1Kingaku27NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku27NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku25NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku25NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku25NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku25NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku25NoMaruKigo.Location = New System.Drawing.Point(339, 176)
        Me.lblFhyo5_1Kingaku25NoMaruKigo.Name = "lblFhyo5_1Kingaku25NoMaruKigo"
        Me.lblFhyo5_1Kingaku25NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku25NoMaruKigo.TabIndex = 783
        Me.lblFhyo5_1Kingaku25NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku25NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku24NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku24NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku24NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku24NoMaruKigo.IsEllipse = True
    End Sub

End Class
