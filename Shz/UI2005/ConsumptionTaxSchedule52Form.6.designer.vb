Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_2Kingaku32D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku32D.Value = Nothing
        '
        'txtFhyo5_2Kingaku31C
        '
        Me.txtFhyo5_2Kingaku31C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku31C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku31C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31C.Location = New System.Drawing.Point(619, 419)
        Me.txtFhyo5_2Kingaku31C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31C.Name = "txtFhyo5_2Kingaku31C"
        Me.txtFhyo5_2Kingaku31C.ReadOnly = True
        Me.txtFhyo5_2Kingaku31C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku31C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31C.TabIndex = 133
        Me.txtFhyo5_2Kingaku31C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku31C.Value = Nothing
        '
        'txtFhyo5_2Kingaku31B
        '
        Me.txtFhyo5_2Kingaku31B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku31B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku31B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31B.Location = New System.Drawing.Point(476, 419)
        Me.txtFhyo5_2Kingaku31B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31B.Name = "txtFhyo5_2Kingaku31B"
        Me.txtFhyo5_2Kingaku31B.ReadOnly = True
        Me.txtFhyo5_2Kingaku31B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku31B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31B.TabIndex = 132
        Me.txtFhyo5_2Kingaku31B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku31B.Value = Nothing
        '
        'txtFhyo5_2Kingaku31A
        '
        Me.txtFhyo5_2Kingaku31A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku31A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku31A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31A.Location = New System.Drawing.Point(333, 419)
        Me.txtFhyo5_2Kingaku31A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31A.Name = "txtFhyo5_2Kingaku31A"
        Me.txtFhyo5_2Kingaku31A.ReadOnly = True
        Me.txtFhyo5_2Kingaku31A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku31A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31A.TabIndex = 131
        Me.txtFhyo5_2Kingaku31A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku31A.Value = Nothing
        '
        'lblKomokuBango31
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKomokuBango31.Appearance = Appearance60
        Me.lblKomokuBango31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango31.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango31.Location = New System.Drawing.Point(312, 412)
        Me.lblKomokuBango31.Name = "lblKomokuBango31"
        Me.lblKomokuBango31.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango31.TabIndex = 85
        Me.lblKomokuBango31.Text = "31"
        '
        'lblFhyo5_2Kingaku31x2
        '
        Me.lblFhyo5_2Kingaku31x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x2.Location = New System.Drawing.Point(2, 434)
        Me.lblFhyo5_2Kingaku31x2.Name = "lblFhyo5_2Kingaku31x2"
        Me.lblFhyo5_2Kingaku31x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku31x2.TabIndex = 81
        Me.lblFhyo5_2Kingaku31x2.Text = "(⑨D+⑩D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku31x4
        '
        Me.lblFhyo5_2Kingaku31x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku31x4.Location = New System.Drawing.Point(162, 418)
        Me.lblFhyo5_2Kingaku31x4.Name = "lblFhyo5_2Kingaku31x4"
        Me.lblFhyo5_2Kingaku31x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku31x4.TabIndex = 83
        Me.lblFhyo5_2Kingaku31x4.Text = "⑯×70%＋(⑬－⑯)×60%"
        '
        'lblFhyo5_2Kingaku31x5
        '
        Me.lblFhyo5_2Kingaku31x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku31x5.Location = New System.Drawing.Point(160, 435)
        Me.lblFhyo5_2Kingaku31x5.Name = "lblFhyo5_2Kingaku31x5"
        Me.lblFhyo5_2Kingaku31x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku31x5.TabIndex = 84
        Me.lblFhyo5_2Kingaku31x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku31x3
        '
        Me.lblFhyo5_2Kingaku31x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x3.Location = New System.Drawing.Point(135, 429)
        Me.lblFhyo5_2Kingaku31x3.Name = "lblFhyo5_2Kingaku31x3"
        Me.lblFhyo5_2Kingaku31x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku31x3.TabIndex = 82
        Me.lblFhyo5_2Kingaku31x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku31x1
        '
        Me.lblFhyo5_2Kingaku31x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x1.Location = New System.Drawing.Point(2, 418)
        Me.lblFhyo5_2Kingaku31x1.Name = "lblFhyo5_2Kingaku31x1"
        Me.lblFhyo5_2Kingaku31x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku31x1.TabIndex = 80
        Me.lblFhyo5_2Kingaku31x1.Text = "第三種及び第四種事業"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine95.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine95.TabIndex = 769
        Me.JalnorexLine95.TabStop = False
        '
        'txtFhyo5_2Kingaku31D
        '
        Me.txtFhyo5_2Kingaku31D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku31D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku31D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku31D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31D.Location = New System.Drawing.Point(762, 419)
        Me.txtFhyo5_2Kingaku31D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31D.Name = "txtFhyo5_2Kingaku31D"
        Me.txtFhyo5_2Kingaku31D.ReadOnly = True
        Me.txtFhyo5_2Kingaku31D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku31D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31D.TabIndex = 134
        Me.txtFhyo5_2Kingaku31D.TabStop = False
        Me.txtFhyo5_2Kingaku31D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku31D.Value = Nothing
        '
        'txtFhyo5_2Kingaku29C
        '
        Me.txtFhyo5_2Kingaku29C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku29C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29C.Location = New System.Drawing.Point(619, 337)
        Me.txtFhyo5_2Kingaku29C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29C.Name = "txtFhyo5_2Kingaku29C"
        Me.txtFhyo5_2Kingaku29C.ReadOnly = True
        Me.txtFhyo5_2Kingaku29C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku29C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29C.TabIndex = 125
        Me.txtFhyo5_2Kingaku29C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku29C.Value = Nothing
        '
        'txtFhyo5_2Kingaku29B
        '
        Me.txtFhyo5_2Kingaku29B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku29B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29B.Location = New System.Drawing.Point(476, 337)
        Me.txtFhyo5_2Kingaku29B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29B.Name = "txtFhyo5_2Kingaku29B"
        Me.txtFhyo5_2Kingaku29B.ReadOnly = True
        Me.txtFhyo5_2Kingaku29B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku29B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29B.TabIndex = 124
        Me.txtFhyo5_2Kingaku29B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku29B.Value = Nothing
        '
        'txtFhyo5_2Kingaku29A
        '
        Me.txtFhyo5_2Kingaku29A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku29A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29A.Location = New System.Drawing.Point(333, 337)
        Me.txtFhyo5_2Kingaku29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29A.Name = "txtFhyo5_2Kingaku29A"
        Me.txtFhyo5_2Kingaku29A.ReadOnly = True
        Me.txtFhyo5_2Kingaku29A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku29A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29A.TabIndex = 123
        Me.txtFhyo5_2Kingaku29A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku29A.Value = Nothing
        '
        'lblKomokuBango29
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblKomokuBango29.Appearance = Appearance61
        Me.lblKomokuBango29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango29.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango29.Location = New System.Drawing.Point(312, 330)
        Me.lblKomokuBango29.Name = "lblKomokuBango29"
        Me.lblKomokuBango29.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango29.TabIndex = 75
        Me.lblKomokuBango29.Text = "29"
        '
        'lblFhyo5_2Kingaku29x2
        '
        Me.lblFhyo5_2Kingaku29x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x2.Location = New System.Drawing.Point(2, 352)
        Me.lblFhyo5_2Kingaku29x2.Name = "lblFhyo5_2Kingaku29x2"
        Me.lblFhyo5_2Kingaku29x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku29x2.TabIndex = 71
        Me.lblFhyo5_2Kingaku29x2.Text = "(⑧D+⑪D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku29x4
        '
        Me.lblFhyo5_2Kingaku29x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku29x4.Location = New System.Drawing.Point(162, 336)
        Me.lblFhyo5_2Kingaku29x4.Name = "lblFhyo5_2Kingaku29x4"
        Me.lblFhyo5_2Kingaku29x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku29x4.TabIndex = 73
        Me.lblFhyo5_2Kingaku29x4.Text = "⑮×80%＋(⑬－⑮)×50%"
        '
        'lblFhyo5_2Kingaku29x5
        '
        Me.lblFhyo5_2Kingaku29x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku29x5.Location = New System.Drawing.Point(160, 353)
        Me.lblFhyo5_2Kingaku29x5.Name = "lblFhyo5_2Kingaku29x5"
        Me.lblFhyo5_2Kingaku29x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku29x5.TabIndex = 74
        Me.lblFhyo5_2Kingaku29x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku29x3
        '
        Me.lblFhyo5_2Kingaku29x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x3.Location = New System.Drawing.Point(135, 347)
        Me.lblFhyo5_2Kingaku29x3.Name = "lblFhyo5_2Kingaku29x3"
        Me.lblFhyo5_2Kingaku29x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku29x3.TabIndex = 72
        Me.lblFhyo5_2Kingaku29x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku29x1
        '
        Me.lblFhyo5_2Kingaku29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x1.Location = New System.Drawing.Point(2, 336)
        Me.lblFhyo5_2Kingaku29x1.Name = "lblFhyo5_2Kingaku29x1"
        Me.lblFhyo5_2Kingaku29x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku29x1.TabIndex = 70
        Me.lblFhyo5_2Kingaku29x1.Text = "第二種及び第五種事業"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bold
        Me.JalnorexLine94.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine94.TabIndex = 758
        Me.JalnorexLine94.TabStop = False
        '
        'txtFhyo5_2Kingaku29D
        '
        Me.txtFhyo5_2Kingaku29D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku29D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku29D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku29D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29D.Location = New System.Drawing.Point(762, 337)
        Me.txtFhyo5_2Kingaku29D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29D.Name = "txtFhyo5_2Kingaku29D"
        Me.txtFhyo5_2Kingaku29D.ReadOnly = True
        Me.txtFhyo5_2Kingaku29D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku29D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29D.TabIndex = 126
        Me.txtFhyo5_2Kingaku29D.TabStop = False
        Me.txtFhyo5_2Kingaku29D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku29D.Value = Nothing
        '
        'txtFhyo5_2Kingaku28C
        '
        Me.txtFhyo5_2Kingaku28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28C.Location = New System.Drawing.Point(619, 296)
        Me.txtFhyo5_2Kingaku28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28C.Name = "txtFhyo5_2Kingaku28C"
        Me.txtFhyo5_2Kingaku28C.ReadOnly = True
        Me.txtFhyo5_2Kingaku28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28C.TabIndex = 121
        Me.txtFhyo5_2Kingaku28C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku28C.Value = Nothing
        '
        'txtFhyo5_2Kingaku28B
        '
        Me.txtFhyo5_2Kingaku28B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28B.Location = New System.Drawing.Point(476, 296)
        Me.txtFhyo5_2Kingaku28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28B.Name = "txtFhyo5_2Kingaku28B"
        Me.txtFhyo5_2Kingaku28B.ReadOnly = True
        Me.txtFhyo5_2Kingaku28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28B.TabIndex = 120
        Me.txtFhyo5_2Kingaku28B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku28B.Value = Nothing
        '
        'txtFhyo5_2Kingaku28A
        '
        Me.txtFhyo5_2Kingaku28A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28A.Location = New System.Drawing.Point(333, 296)
        Me.txtFhyo5_2Kingaku28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28A.Name = "txtFhyo5_2Kingaku28A"
        Me.txtFhyo5_2Kingaku28A.ReadOnly = True
        Me.txtFhyo5_2Kingaku28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28A.Size = New System.Drawing.Size(138, 25)
    End Sub

End Class
