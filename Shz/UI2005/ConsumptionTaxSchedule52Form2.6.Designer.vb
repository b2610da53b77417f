Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_2Kingaku29D.Name = "txtFhyo5_2Kingaku29D"
        Me.txtFhyo5_2Kingaku29D.ReadOnly = True
        Me.txtFhyo5_2Kingaku29D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku29D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29D.TabIndex = 125
        Me.txtFhyo5_2Kingaku29D.TabStop = False
        Me.txtFhyo5_2Kingaku29D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku29D.Value = Nothing
        '
        'txtFhyo5_2Kingaku28C
        '
        Me.txtFhyo5_2Kingaku28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku28C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28C.Location = New System.Drawing.Point(619, 378)
        Me.txtFhyo5_2Kingaku28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28C.Name = "txtFhyo5_2Kingaku28C"
        Me.txtFhyo5_2Kingaku28C.ReadOnly = True
        Me.txtFhyo5_2Kingaku28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28C.TabIndex = 120
        Me.txtFhyo5_2Kingaku28C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28C.Value = Nothing
        '
        'txtFhyo5_2Kingaku28B
        '
        Me.txtFhyo5_2Kingaku28B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku28B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28B.Location = New System.Drawing.Point(476, 378)
        Me.txtFhyo5_2Kingaku28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28B.Name = "txtFhyo5_2Kingaku28B"
        Me.txtFhyo5_2Kingaku28B.ReadOnly = True
        Me.txtFhyo5_2Kingaku28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28B.TabIndex = 119
        Me.txtFhyo5_2Kingaku28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28B.Value = Nothing
        '
        'txtFhyo5_2Kingaku28A
        '
        Me.txtFhyo5_2Kingaku28A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku28A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28A.Location = New System.Drawing.Point(333, 378)
        Me.txtFhyo5_2Kingaku28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28A.Name = "txtFhyo5_2Kingaku28A"
        Me.txtFhyo5_2Kingaku28A.ReadOnly = True
        Me.txtFhyo5_2Kingaku28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28A.TabIndex = 118
        Me.txtFhyo5_2Kingaku28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28A.Value = Nothing
        '
        'lblKomokuBango28
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKomokuBango28.Appearance = Appearance6
        Me.lblKomokuBango28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango28.Location = New System.Drawing.Point(312, 371)
        Me.lblKomokuBango28.Name = "lblKomokuBango28"
        Me.lblKomokuBango28.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango28.TabIndex = 95
        Me.lblKomokuBango28.Text = "28"
        '
        'lblFhyo5_2Kingaku28x2
        '
        Me.lblFhyo5_2Kingaku28x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x2.Location = New System.Drawing.Point(2, 392)
        Me.lblFhyo5_2Kingaku28x2.Name = "lblFhyo5_2Kingaku28x2"
        Me.lblFhyo5_2Kingaku28x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku28x2.TabIndex = 91
        Me.lblFhyo5_2Kingaku28x2.Text = "(⑨D+⑪D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku28x4
        '
        Me.lblFhyo5_2Kingaku28x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku28x4.Location = New System.Drawing.Point(162, 377)
        Me.lblFhyo5_2Kingaku28x4.Name = "lblFhyo5_2Kingaku28x4"
        Me.lblFhyo5_2Kingaku28x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku28x4.TabIndex = 93
        Me.lblFhyo5_2Kingaku28x4.Text = "⑮×70%＋(⑫－⑮)×50%"
        '
        'lblFhyo5_2Kingaku28x5
        '
        Me.lblFhyo5_2Kingaku28x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku28x5.Location = New System.Drawing.Point(160, 394)
        Me.lblFhyo5_2Kingaku28x5.Name = "lblFhyo5_2Kingaku28x5"
        Me.lblFhyo5_2Kingaku28x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku28x5.TabIndex = 94
        Me.lblFhyo5_2Kingaku28x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku28x3
        '
        Me.lblFhyo5_2Kingaku28x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x3.Location = New System.Drawing.Point(135, 388)
        Me.lblFhyo5_2Kingaku28x3.Name = "lblFhyo5_2Kingaku28x3"
        Me.lblFhyo5_2Kingaku28x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku28x3.TabIndex = 92
        Me.lblFhyo5_2Kingaku28x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku28x1
        '
        Me.lblFhyo5_2Kingaku28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x1.Location = New System.Drawing.Point(2, 376)
        Me.lblFhyo5_2Kingaku28x1.Name = "lblFhyo5_2Kingaku28x1"
        Me.lblFhyo5_2Kingaku28x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku28x1.TabIndex = 90
        Me.lblFhyo5_2Kingaku28x1.Text = "第三種及び第五種事業"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine96.Location = New System.Drawing.Point(0, 411)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine96.TabIndex = 780
        Me.JalnorexLine96.TabStop = False
        '
        'txtFhyo5_2Kingaku28D
        '
        Me.txtFhyo5_2Kingaku28D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku28D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku28D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28D.Location = New System.Drawing.Point(762, 378)
        Me.txtFhyo5_2Kingaku28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28D.Name = "txtFhyo5_2Kingaku28D"
        Me.txtFhyo5_2Kingaku28D.ReadOnly = True
        Me.txtFhyo5_2Kingaku28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku28D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28D.TabIndex = 121
        Me.txtFhyo5_2Kingaku28D.TabStop = False
        Me.txtFhyo5_2Kingaku28D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28D.Value = Nothing
        '
        'txtFhyo5_2Kingaku27C
        '
        Me.txtFhyo5_2Kingaku27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku27C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27C.Location = New System.Drawing.Point(619, 337)
        Me.txtFhyo5_2Kingaku27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27C.Name = "txtFhyo5_2Kingaku27C"
        Me.txtFhyo5_2Kingaku27C.ReadOnly = True
        Me.txtFhyo5_2Kingaku27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27C.TabIndex = 116
        Me.txtFhyo5_2Kingaku27C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27C.Value = Nothing
        '
        'txtFhyo5_2Kingaku27B
        '
        Me.txtFhyo5_2Kingaku27B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku27B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27B.Location = New System.Drawing.Point(476, 337)
        Me.txtFhyo5_2Kingaku27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27B.Name = "txtFhyo5_2Kingaku27B"
        Me.txtFhyo5_2Kingaku27B.ReadOnly = True
        Me.txtFhyo5_2Kingaku27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27B.TabIndex = 115
        Me.txtFhyo5_2Kingaku27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27B.Value = Nothing
        '
        'txtFhyo5_2Kingaku27A
        '
        Me.txtFhyo5_2Kingaku27A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku27A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27A.Location = New System.Drawing.Point(333, 337)
        Me.txtFhyo5_2Kingaku27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27A.Name = "txtFhyo5_2Kingaku27A"
        Me.txtFhyo5_2Kingaku27A.ReadOnly = True
        Me.txtFhyo5_2Kingaku27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27A.TabIndex = 114
        Me.txtFhyo5_2Kingaku27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27A.Value = Nothing
        '
        'lblKomokuBango27
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKomokuBango27.Appearance = Appearance7
        Me.lblKomokuBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango27.Location = New System.Drawing.Point(312, 330)
        Me.lblKomokuBango27.Name = "lblKomokuBango27"
        Me.lblKomokuBango27.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango27.TabIndex = 85
        Me.lblKomokuBango27.Text = "27"
        '
        'lblFhyo5_2Kingaku27x2
        '
        Me.lblFhyo5_2Kingaku27x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x2.Location = New System.Drawing.Point(2, 351)
        Me.lblFhyo5_2Kingaku27x2.Name = "lblFhyo5_2Kingaku27x2"
        Me.lblFhyo5_2Kingaku27x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku27x2.TabIndex = 81
        Me.lblFhyo5_2Kingaku27x2.Text = "(⑨D+⑩D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku27x4
        '
        Me.lblFhyo5_2Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku27x4.Location = New System.Drawing.Point(162, 336)
        Me.lblFhyo5_2Kingaku27x4.Name = "lblFhyo5_2Kingaku27x4"
        Me.lblFhyo5_2Kingaku27x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku27x4.TabIndex = 83
        Me.lblFhyo5_2Kingaku27x4.Text = "⑮×70%＋(⑫－⑮)×60%"
        '
        'lblFhyo5_2Kingaku27x5
        '
        Me.lblFhyo5_2Kingaku27x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku27x5.Location = New System.Drawing.Point(160, 353)
        Me.lblFhyo5_2Kingaku27x5.Name = "lblFhyo5_2Kingaku27x5"
        Me.lblFhyo5_2Kingaku27x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku27x5.TabIndex = 84
        Me.lblFhyo5_2Kingaku27x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku27x3
        '
        Me.lblFhyo5_2Kingaku27x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x3.Location = New System.Drawing.Point(135, 347)
        Me.lblFhyo5_2Kingaku27x3.Name = "lblFhyo5_2Kingaku27x3"
        Me.lblFhyo5_2Kingaku27x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku27x3.TabIndex = 82
        Me.lblFhyo5_2Kingaku27x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku27x1
        '
        Me.lblFhyo5_2Kingaku27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x1.Location = New System.Drawing.Point(2, 335)
        Me.lblFhyo5_2Kingaku27x1.Name = "lblFhyo5_2Kingaku27x1"
        Me.lblFhyo5_2Kingaku27x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku27x1.TabIndex = 80
        Me.lblFhyo5_2Kingaku27x1.Text = "第三種及び第四種事業"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine95.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine95.TabIndex = 769
        Me.JalnorexLine95.TabStop = False
        '
        'txtFhyo5_2Kingaku27D
        '
        Me.txtFhyo5_2Kingaku27D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku27D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku27D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27D.Location = New System.Drawing.Point(762, 337)
        Me.txtFhyo5_2Kingaku27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27D.Name = "txtFhyo5_2Kingaku27D"
        Me.txtFhyo5_2Kingaku27D.ReadOnly = True
        Me.txtFhyo5_2Kingaku27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku27D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27D.TabIndex = 117
        Me.txtFhyo5_2Kingaku27D.TabStop = False
        Me.txtFhyo5_2Kingaku27D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27D.Value = Nothing
        '
        'txtFhyo5_2Kingaku26C
        '
        Me.txtFhyo5_2Kingaku26C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku26C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku26C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku26C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26C.Location = New System.Drawing.Point(619, 296)
        Me.txtFhyo5_2Kingaku26C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26C.Name = "txtFhyo5_2Kingaku26C"
        Me.txtFhyo5_2Kingaku26C.ReadOnly = True
        Me.txtFhyo5_2Kingaku26C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku26C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26C.TabIndex = 112
        Me.txtFhyo5_2Kingaku26C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26C.Value = Nothing
        '
        'txtFhyo5_2Kingaku26B
        '
        Me.txtFhyo5_2Kingaku26B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku26B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtFhyo5_2Kingaku26B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku26B.Location = New System.Drawing.Point(476, 296)
        Me.txtFhyo5_2Kingaku26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku26B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku26B.Name = "txtFhyo5_2Kingaku26B"
        Me.txtFhyo5_2Kingaku26B.ReadOnly = True
        Me.txtFhyo5_2Kingaku26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku26B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku26B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku26B.TabIndex = 111
        Me.txtFhyo5_2Kingaku26B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku26B.Value = Nothing
        '
        'txtFhyo5_2Kingaku26A
        '
        Me.txtFhyo5_2Kingaku26A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku26A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
