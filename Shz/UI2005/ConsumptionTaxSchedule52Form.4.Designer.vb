Partial Public Class frmShz6ShuFuhyo52
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5_2Kingaku33x3
        '
        Me.lblFhyo5_2Kingaku33x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku33x3.TabIndex = 1827
        Me.lblFhyo5_2Kingaku33x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku33x2
        '
        Me.lblFhyo5_2Kingaku33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku33x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku33x2.Location = New System.Drawing.Point(2, 516)
        Me.lblFhyo5_2Kingaku33x2.Name = "lblFhyo5_2Kingaku33x2"
        Me.lblFhyo5_2Kingaku33x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku33x2.TabIndex = 1826
        Me.lblFhyo5_2Kingaku33x2.Text = "(⑨D+⑫D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku33x1
        '
        Me.lblFhyo5_2Kingaku33x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku33x1.Location = New System.Drawing.Point(2, 500)
        Me.lblFhyo5_2Kingaku33x1.Name = "lblFhyo5_2Kingaku33x1"
        Me.lblFhyo5_2Kingaku33x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku33x1.TabIndex = 1825
        Me.lblFhyo5_2Kingaku33x1.Text = "第三種及び第六種事業"
        '
        'txtFhyo5_2Kingaku30D
        '
        Me.txtFhyo5_2Kingaku30D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku30D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku30D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku30D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30D.Location = New System.Drawing.Point(762, 378)
        Me.txtFhyo5_2Kingaku30D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30D.Name = "txtFhyo5_2Kingaku30D"
        Me.txtFhyo5_2Kingaku30D.ReadOnly = True
        Me.txtFhyo5_2Kingaku30D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku30D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30D.TabIndex = 130
        Me.txtFhyo5_2Kingaku30D.TabStop = False
        Me.txtFhyo5_2Kingaku30D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30D.Value = Nothing
        '
        'txtFhyo5_2Kingaku30C
        '
        Me.txtFhyo5_2Kingaku30C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku30C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku30C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30C.Location = New System.Drawing.Point(619, 378)
        Me.txtFhyo5_2Kingaku30C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30C.Name = "txtFhyo5_2Kingaku30C"
        Me.txtFhyo5_2Kingaku30C.ReadOnly = True
        Me.txtFhyo5_2Kingaku30C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku30C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30C.TabIndex = 129
        Me.txtFhyo5_2Kingaku30C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30C.Value = Nothing
        '
        'txtFhyo5_2Kingaku30B
        '
        Me.txtFhyo5_2Kingaku30B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku30B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku30B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30B.Location = New System.Drawing.Point(476, 378)
        Me.txtFhyo5_2Kingaku30B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30B.Name = "txtFhyo5_2Kingaku30B"
        Me.txtFhyo5_2Kingaku30B.ReadOnly = True
        Me.txtFhyo5_2Kingaku30B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku30B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30B.TabIndex = 128
        Me.txtFhyo5_2Kingaku30B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30B.Value = Nothing
        '
        'txtFhyo5_2Kingaku30A
        '
        Me.txtFhyo5_2Kingaku30A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku30A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku30A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30A.Location = New System.Drawing.Point(333, 378)
        Me.txtFhyo5_2Kingaku30A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30A.Name = "txtFhyo5_2Kingaku30A"
        Me.txtFhyo5_2Kingaku30A.ReadOnly = True
        Me.txtFhyo5_2Kingaku30A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku30A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30A.TabIndex = 127
        Me.txtFhyo5_2Kingaku30A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30A.Value = Nothing
        '
        'lblKomokuBango30MaruKigo
        '
        Me.lblKomokuBango30MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango30MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango30MaruKigo.IsEllipse = True
        Me.lblKomokuBango30MaruKigo.Location = New System.Drawing.Point(313, 381)
        Me.lblKomokuBango30MaruKigo.Name = "lblKomokuBango30MaruKigo"
        Me.lblKomokuBango30MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango30MaruKigo.TabIndex = 1820
        Me.lblKomokuBango30MaruKigo.TabStop = False
        Me.lblKomokuBango30MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango30
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKomokuBango30.Appearance = Appearance49
        Me.lblKomokuBango30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango30.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango30.Location = New System.Drawing.Point(312, 371)
        Me.lblKomokuBango30.Name = "lblKomokuBango30"
        Me.lblKomokuBango30.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango30.TabIndex = 1819
        Me.lblKomokuBango30.Text = "30"
        '
        'lblFhyo5_2Kingaku30x5
        '
        Me.lblFhyo5_2Kingaku30x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku30x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku30x5.Location = New System.Drawing.Point(160, 394)
        Me.lblFhyo5_2Kingaku30x5.Name = "lblFhyo5_2Kingaku30x5"
        Me.lblFhyo5_2Kingaku30x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku30x5.TabIndex = 1818
        Me.lblFhyo5_2Kingaku30x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku30x4
        '
        Me.lblFhyo5_2Kingaku30x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku30x4.Location = New System.Drawing.Point(162, 377)
        Me.lblFhyo5_2Kingaku30x4.Name = "lblFhyo5_2Kingaku30x4"
        Me.lblFhyo5_2Kingaku30x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku30x4.TabIndex = 1817
        Me.lblFhyo5_2Kingaku30x4.Text = "⑮×80%＋(⑬－⑮)×40%"
        '
        'lblFhyo5_2Kingaku30x3
        '
        Me.lblFhyo5_2Kingaku30x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku30x3.Location = New System.Drawing.Point(135, 388)
        Me.lblFhyo5_2Kingaku30x3.Name = "lblFhyo5_2Kingaku30x3"
        Me.lblFhyo5_2Kingaku30x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku30x3.TabIndex = 1816
        Me.lblFhyo5_2Kingaku30x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku30x2
        '
        Me.lblFhyo5_2Kingaku30x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku30x2.Location = New System.Drawing.Point(2, 393)
        Me.lblFhyo5_2Kingaku30x2.Name = "lblFhyo5_2Kingaku30x2"
        Me.lblFhyo5_2Kingaku30x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku30x2.TabIndex = 1815
        Me.lblFhyo5_2Kingaku30x2.Text = "(⑧D+⑫D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku30x1
        '
        Me.lblFhyo5_2Kingaku30x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku30x1.Location = New System.Drawing.Point(2, 377)
        Me.lblFhyo5_2Kingaku30x1.Name = "lblFhyo5_2Kingaku30x1"
        Me.lblFhyo5_2Kingaku30x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku30x1.TabIndex = 1814
        Me.lblFhyo5_2Kingaku30x1.Text = "第二種及び第六種事業"
        '
        'txtFhyo5_2Kingaku26D
        '
        Me.txtFhyo5_2Kingaku26D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku26D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku26D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku26D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku26D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26D.Location = New System.Drawing.Point(762, 214)
        Me.txtFhyo5_2Kingaku26D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26D.Name = "txtFhyo5_2Kingaku26D"
        Me.txtFhyo5_2Kingaku26D.ReadOnly = True
        Me.txtFhyo5_2Kingaku26D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku26D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26D.TabIndex = 114
        Me.txtFhyo5_2Kingaku26D.TabStop = False
        Me.txtFhyo5_2Kingaku26D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26D.Value = Nothing
        '
        'txtFhyo5_2Kingaku26C
        '
        Me.txtFhyo5_2Kingaku26C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku26C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku26C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku26C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26C.Location = New System.Drawing.Point(619, 214)
        Me.txtFhyo5_2Kingaku26C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26C.Name = "txtFhyo5_2Kingaku26C"
        Me.txtFhyo5_2Kingaku26C.ReadOnly = True
        Me.txtFhyo5_2Kingaku26C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku26C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26C.TabIndex = 113
        Me.txtFhyo5_2Kingaku26C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26C.Value = Nothing
        '
        'txtFhyo5_2Kingaku26B
        '
        Me.txtFhyo5_2Kingaku26B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku26B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku26B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26B.Location = New System.Drawing.Point(476, 214)
        Me.txtFhyo5_2Kingaku26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26B.Name = "txtFhyo5_2Kingaku26B"
        Me.txtFhyo5_2Kingaku26B.ReadOnly = True
        Me.txtFhyo5_2Kingaku26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku26B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26B.TabIndex = 112
        Me.txtFhyo5_2Kingaku26B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26B.Value = Nothing
        '
        'txtFhyo5_2Kingaku26A
        '
        Me.txtFhyo5_2Kingaku26A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku26A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26A.Location = New System.Drawing.Point(333, 214)
        Me.txtFhyo5_2Kingaku26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26A.Name = "txtFhyo5_2Kingaku26A"
        Me.txtFhyo5_2Kingaku26A.ReadOnly = True
        Me.txtFhyo5_2Kingaku26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.GotoNextCell, GrapeCity.Win.Input.KeyActions.GotoPreviousCell})
        Me.txtFhyo5_2Kingaku26A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26A.TabIndex = 111
        Me.txtFhyo5_2Kingaku26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26A.Value = Nothing
        '
        'lblKomokuBango26MaruKigo
        '
        Me.lblKomokuBango26MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango26MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango26MaruKigo.IsEllipse = True
        Me.lblKomokuBango26MaruKigo.Location = New System.Drawing.Point(313, 217)
        Me.lblKomokuBango26MaruKigo.Name = "lblKomokuBango26MaruKigo"
        Me.lblKomokuBango26MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango26MaruKigo.TabIndex = 1809
        Me.lblKomokuBango26MaruKigo.TabStop = False
        Me.lblKomokuBango26MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango26
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblKomokuBango26.Appearance = Appearance50
        Me.lblKomokuBango26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango26.Location = New System.Drawing.Point(312, 207)
        Me.lblKomokuBango26.Name = "lblKomokuBango26"
        Me.lblKomokuBango26.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango26.TabIndex = 1808
        Me.lblKomokuBango26.Text = "26"
        '
        'lblFhyo5_2Kingaku26x5
        '
        Me.lblFhyo5_2Kingaku26x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku26x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku26x5.Location = New System.Drawing.Point(160, 231)
        Me.lblFhyo5_2Kingaku26x5.Name = "lblFhyo5_2Kingaku26x5"
        Me.lblFhyo5_2Kingaku26x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku26x5.TabIndex = 1807
        Me.lblFhyo5_2Kingaku26x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku26x4
        '
        Me.lblFhyo5_2Kingaku26x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku26x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku26x4.Location = New System.Drawing.Point(162, 212)
        Me.lblFhyo5_2Kingaku26x4.Name = "lblFhyo5_2Kingaku26x4"
        Me.lblFhyo5_2Kingaku26x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku26x4.TabIndex = 1806
        Me.lblFhyo5_2Kingaku26x4.Text = "⑭×90%＋(⑬－⑭)×40%"
        '
        'lblFhyo5_2Kingaku26x3
        '
        Me.lblFhyo5_2Kingaku26x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku26x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x3.Location = New System.Drawing.Point(135, 224)
        Me.lblFhyo5_2Kingaku26x3.Name = "lblFhyo5_2Kingaku26x3"
        Me.lblFhyo5_2Kingaku26x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku26x3.TabIndex = 1805
        Me.lblFhyo5_2Kingaku26x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku26x2
        '
        Me.lblFhyo5_2Kingaku26x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku26x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x2.Location = New System.Drawing.Point(2, 229)
        Me.lblFhyo5_2Kingaku26x2.Name = "lblFhyo5_2Kingaku26x2"
        Me.lblFhyo5_2Kingaku26x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku26x2.TabIndex = 1804
        Me.lblFhyo5_2Kingaku26x2.Text = "(⑦D+⑫D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku26x1
        '
        Me.lblFhyo5_2Kingaku26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku26x1.Location = New System.Drawing.Point(2, 213)
        Me.lblFhyo5_2Kingaku26x1.Name = "lblFhyo5_2Kingaku26x1"
        Me.lblFhyo5_2Kingaku26x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku26x1.TabIndex = 1803
        Me.lblFhyo5_2Kingaku26x1.Text = "第一種及び第六種事業"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine114.Location = New System.Drawing.Point(0, 616)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine114.TabIndex = 1802
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine113.Location = New System.Drawing.Point(0, 575)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine113.TabIndex = 1801
        Me.JalnorexLine113.TabStop = False
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine112.Location = New System.Drawing.Point(0, 534)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine112.TabIndex = 1800
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine111.Location = New System.Drawing.Point(0, 493)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine111.TabIndex = 1799
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine110.Location = New System.Drawing.Point(0, 452)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine110.TabIndex = 1798
        Me.JalnorexLine110.TabStop = False
        '
        'lblKomokuBango22MaruKigo
        '
        Me.lblKomokuBango22MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango22MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango22MaruKigo.IsEllipse = True
        Me.lblKomokuBango22MaruKigo.Location = New System.Drawing.Point(313, 53)
        Me.lblKomokuBango22MaruKigo.Name = "lblKomokuBango22MaruKigo"
        Me.lblKomokuBango22MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango22MaruKigo.TabIndex = 1797
        Me.lblKomokuBango22MaruKigo.TabStop = False
        Me.lblKomokuBango22MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblInput3Sub3x3x2KbnAUnit1
        '
        Me.lblInput3Sub3x3x2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        Me.lblInput3Sub3x3x2KbnAUnit1.Name = "lblInput3Sub3x3x2KbnAUnit1"
        Me.lblInput3Sub3x3x2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnAUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x2KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnBUnit1
        '
        Me.lblInput3Sub3x3x2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x3x2KbnBUnit1.Name = "lblInput3Sub3x3x2KbnBUnit1"
        Me.lblInput3Sub3x3x2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnBUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x2KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnCUnit1
        '
        Me.lblInput3Sub3x3x2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x3x2KbnCUnit1.Name = "lblInput3Sub3x3x2KbnCUnit1"
    End Sub

End Class
