Option Explicit On

Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '''Windows フォーム デザイナを使用して変更できます。 
    '''コード エディタを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance416 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance417 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku24D
        '
        Me.txtFhyo5_2Kingaku24D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku24D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku24D.Location = New System.Drawing.Point(762, 214)
        Me.txtFhyo5_2Kingaku24D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku24D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku24D.Name = "txtFhyo5_2Kingaku24D"
        Me.txtFhyo5_2Kingaku24D.ReadOnly = True
        Me.txtFhyo5_2Kingaku24D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku24D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku24D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku24D.TabIndex = 105
        Me.txtFhyo5_2Kingaku24D.TabStop = False
        Me.txtFhyo5_2Kingaku24D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku24D.Value = Nothing
        '
        'txtFhyo5_2Kingaku23C
        '
        Me.txtFhyo5_2Kingaku23C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku23C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku23C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23C.Location = New System.Drawing.Point(619, 173)
        Me.txtFhyo5_2Kingaku23C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23C.Name = "txtFhyo5_2Kingaku23C"
        Me.txtFhyo5_2Kingaku23C.ReadOnly = True
        Me.txtFhyo5_2Kingaku23C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23C.TabIndex = 100
        Me.txtFhyo5_2Kingaku23C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku23C.Value = Nothing
        '
        'txtFhyo5_2Kingaku23B
        '
        Me.txtFhyo5_2Kingaku23B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23B.Location = New System.Drawing.Point(476, 173)
        Me.txtFhyo5_2Kingaku23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23B.Name = "txtFhyo5_2Kingaku23B"
        Me.txtFhyo5_2Kingaku23B.ReadOnly = True
        Me.txtFhyo5_2Kingaku23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23B.TabIndex = 99
        Me.txtFhyo5_2Kingaku23B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku23B.Value = Nothing
        '
        'txtFhyo5_2Kingaku23A
        '
        Me.txtFhyo5_2Kingaku23A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23A.Location = New System.Drawing.Point(333, 173)
        Me.txtFhyo5_2Kingaku23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23A.Name = "txtFhyo5_2Kingaku23A"
        Me.txtFhyo5_2Kingaku23A.ReadOnly = True
        Me.txtFhyo5_2Kingaku23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23A.TabIndex = 98
        Me.txtFhyo5_2Kingaku23A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku23A.Value = Nothing
        '
        'lblKomokuBango23
        '
        appearance416.TextHAlignAsString = "Center"
        appearance416.TextVAlignAsString = "Middle"
        Me.lblKomokuBango23.Appearance = appearance416
        Me.lblKomokuBango23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango23.Location = New System.Drawing.Point(312, 166)
        Me.lblKomokuBango23.Name = "lblKomokuBango23"
        Me.lblKomokuBango23.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango23.TabIndex = 45
        Me.lblKomokuBango23.Text = "23"
        '
        'lblFhyo5_2Kingaku23x2
        '
        Me.lblFhyo5_2Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x2.Location = New System.Drawing.Point(2, 188)
        Me.lblFhyo5_2Kingaku23x2.Name = "lblFhyo5_2Kingaku23x2"
        Me.lblFhyo5_2Kingaku23x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku23x2.TabIndex = 41
        Me.lblFhyo5_2Kingaku23x2.Text = "(⑦D+⑪D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku23x4
        '
        Me.lblFhyo5_2Kingaku23x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku23x4.Location = New System.Drawing.Point(162, 171)
        Me.lblFhyo5_2Kingaku23x4.Name = "lblFhyo5_2Kingaku23x4"
        Me.lblFhyo5_2Kingaku23x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku23x4.TabIndex = 43
        Me.lblFhyo5_2Kingaku23x4.Text = "⑬×90%＋(⑫－⑬)×50%"
        '
        'lblFhyo5_2Kingaku23x5
        '
        Me.lblFhyo5_2Kingaku23x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku23x5.Location = New System.Drawing.Point(160, 190)
        Me.lblFhyo5_2Kingaku23x5.Name = "lblFhyo5_2Kingaku23x5"
        Me.lblFhyo5_2Kingaku23x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku23x5.TabIndex = 44
        Me.lblFhyo5_2Kingaku23x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku23x3
        '
        Me.lblFhyo5_2Kingaku23x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x3.Location = New System.Drawing.Point(135, 183)
        Me.lblFhyo5_2Kingaku23x3.Name = "lblFhyo5_2Kingaku23x3"
        Me.lblFhyo5_2Kingaku23x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku23x3.TabIndex = 42
        Me.lblFhyo5_2Kingaku23x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku23x1
        '
        Me.lblFhyo5_2Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku23x1.Location = New System.Drawing.Point(2, 172)
        Me.lblFhyo5_2Kingaku23x1.Name = "lblFhyo5_2Kingaku23x1"
        Me.lblFhyo5_2Kingaku23x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku23x1.TabIndex = 40
        Me.lblFhyo5_2Kingaku23x1.Text = "第一種及び第五種事業"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = CType(1, Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine87.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine87.TabIndex = 725
        Me.JalnorexLine87.TabStop = False
        '
        'txtFhyo5_2Kingaku23D
        '
        Me.txtFhyo5_2Kingaku23D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku23D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku23D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku23D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku23D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku23D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku23D.Location = New System.Drawing.Point(762, 173)
        Me.txtFhyo5_2Kingaku23D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku23D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku23D.Name = "txtFhyo5_2Kingaku23D"
        Me.txtFhyo5_2Kingaku23D.ReadOnly = True
        Me.txtFhyo5_2Kingaku23D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku23D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku23D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku23D.TabIndex = 101
        Me.txtFhyo5_2Kingaku23D.TabStop = False
        Me.txtFhyo5_2Kingaku23D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku23D.Value = Nothing
        '
        'txtFhyo5_2Kingaku22C
        '
        Me.txtFhyo5_2Kingaku22C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku22C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22C.Location = New System.Drawing.Point(619, 132)
        Me.txtFhyo5_2Kingaku22C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22C.Name = "txtFhyo5_2Kingaku22C"
        Me.txtFhyo5_2Kingaku22C.ReadOnly = True
        Me.txtFhyo5_2Kingaku22C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku22C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22C.TabIndex = 96
        Me.txtFhyo5_2Kingaku22C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku22C.Value = Nothing
        '
        'txtFhyo5_2Kingaku22B
        '
        Me.txtFhyo5_2Kingaku22B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku22B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22B.Location = New System.Drawing.Point(476, 132)
        Me.txtFhyo5_2Kingaku22B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22B.Name = "txtFhyo5_2Kingaku22B"
        Me.txtFhyo5_2Kingaku22B.ReadOnly = True
        Me.txtFhyo5_2Kingaku22B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku22B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22B.TabIndex = 95
        Me.txtFhyo5_2Kingaku22B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku22B.Value = Nothing
        '
        'txtFhyo5_2Kingaku22A
        '
        Me.txtFhyo5_2Kingaku22A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22A.Location = New System.Drawing.Point(333, 132)
        Me.txtFhyo5_2Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22A.Name = "txtFhyo5_2Kingaku22A"
        Me.txtFhyo5_2Kingaku22A.ReadOnly = True
        Me.txtFhyo5_2Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku22A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22A.TabIndex = 94
        Me.txtFhyo5_2Kingaku22A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku22A.Value = Nothing
        '
        'lblKomokuBango22
        '
        appearance417.TextHAlignAsString = "Center"
        appearance417.TextVAlignAsString = "Middle"
        Me.lblKomokuBango22.Appearance = appearance417
        Me.lblKomokuBango22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango22.Location = New System.Drawing.Point(312, 125)
        Me.lblKomokuBango22.Name = "lblKomokuBango22"
        Me.lblKomokuBango22.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango22.TabIndex = 35
        Me.lblKomokuBango22.Text = "22"
        '
        'lblFhyo5_2Kingaku22x2
        '
        Me.lblFhyo5_2Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x2.Location = New System.Drawing.Point(2, 147)
        Me.lblFhyo5_2Kingaku22x2.Name = "lblFhyo5_2Kingaku22x2"
        Me.lblFhyo5_2Kingaku22x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku22x2.TabIndex = 31
        Me.lblFhyo5_2Kingaku22x2.Text = "(⑦D+⑩D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku22x4
        '
        Me.lblFhyo5_2Kingaku22x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku22x4.Location = New System.Drawing.Point(162, 130)
        Me.lblFhyo5_2Kingaku22x4.Name = "lblFhyo5_2Kingaku22x4"
        Me.lblFhyo5_2Kingaku22x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku22x4.TabIndex = 33
        Me.lblFhyo5_2Kingaku22x4.Text = "⑬×90%＋(⑫－⑬)×60%"
        '
        'lblFhyo5_2Kingaku22x5
        '
        Me.lblFhyo5_2Kingaku22x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku22x5.Location = New System.Drawing.Point(160, 149)
        Me.lblFhyo5_2Kingaku22x5.Name = "lblFhyo5_2Kingaku22x5"
        Me.lblFhyo5_2Kingaku22x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku22x5.TabIndex = 34
        Me.lblFhyo5_2Kingaku22x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku22x3
        '
        Me.lblFhyo5_2Kingaku22x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x3.Location = New System.Drawing.Point(135, 142)
        Me.lblFhyo5_2Kingaku22x3.Name = "lblFhyo5_2Kingaku22x3"
        Me.lblFhyo5_2Kingaku22x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku22x3.TabIndex = 32
        Me.lblFhyo5_2Kingaku22x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku22x1
        '
        Me.lblFhyo5_2Kingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku22x1.Location = New System.Drawing.Point(2, 130)
        Me.lblFhyo5_2Kingaku22x1.Name = "lblFhyo5_2Kingaku22x1"
        Me.lblFhyo5_2Kingaku22x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku22x1.TabIndex = 30
        Me.lblFhyo5_2Kingaku22x1.Text = "第一種及び第四種事業"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = CType(1, Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine86.Location = New System.Drawing.Point(0, 165)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine86.TabIndex = 714
        Me.JalnorexLine86.TabStop = False
        '
        'txtFhyo5_2Kingaku22D
        '
        Me.txtFhyo5_2Kingaku22D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku22D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku22D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku22D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku22D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku22D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku22D.Location = New System.Drawing.Point(762, 132)
        Me.txtFhyo5_2Kingaku22D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku22D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku22D.Name = "txtFhyo5_2Kingaku22D"
        Me.txtFhyo5_2Kingaku22D.ReadOnly = True
        Me.txtFhyo5_2Kingaku22D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku22D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku22D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku22D.TabIndex = 97
        Me.txtFhyo5_2Kingaku22D.TabStop = False
        Me.txtFhyo5_2Kingaku22D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku22D.Value = Nothing
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = CType(1, Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 124)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine85.TabIndex = 712
        Me.JalnorexLine85.TabStop = False
        '
        'txtFhyo5_2Kingaku21C
        '
        Me.txtFhyo5_2Kingaku21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21C.Location = New System.Drawing.Point(619, 91)
        Me.txtFhyo5_2Kingaku21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21C.Name = "txtFhyo5_2Kingaku21C"
        Me.txtFhyo5_2Kingaku21C.ReadOnly = True
        Me.txtFhyo5_2Kingaku21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku21C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21C.TabIndex = 92
        Me.txtFhyo5_2Kingaku21C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku21C.Value = Nothing
        '
        'txtFhyo5_2Kingaku21B
        '
        Me.txtFhyo5_2Kingaku21B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21B.Location = New System.Drawing.Point(476, 91)
        Me.txtFhyo5_2Kingaku21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21B.Name = "txtFhyo5_2Kingaku21B"
        Me.txtFhyo5_2Kingaku21B.ReadOnly = True

    End Sub

End Class
