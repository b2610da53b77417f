Partial Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

	<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_1Kingaku8F
        '
        txtFhyo5_1Kingaku8F.Location = New System.Drawing.Point(622, 132)
        txtFhyo5_1Kingaku8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_1Kingaku8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_1Kingaku8F.Name = "txtFhyo5_1Kingaku8F"
        txtFhyo5_1Kingaku8F.ReadOnly = True
        txtFhyo5_1Kingaku8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFhyo5_1Kingaku8F.Size = New System.Drawing.Size(142, 25)
        txtFhyo5_1Kingaku8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku8F.TabIndex = 41
        txtFhyo5_1Kingaku8F.TabStop = False
        txtFhyo5_1Kingaku8F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        txtFhyo5_1Kingaku8F.Value = Nothing
        '
        'txtFhyo5_1Kingaku7F
        '
        txtFhyo5_1Kingaku7F.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        txtFhyo5_1Kingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo5_1Kingaku7F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        txtFhyo5_1Kingaku7F.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        txtFhyo5_1Kingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_1Kingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku7F.Location = New System.Drawing.Point(622, 91)
        txtFhyo5_1Kingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_1Kingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_1Kingaku7F.Name = "txtFhyo5_1Kingaku7F"
        txtFhyo5_1Kingaku7F.ReadOnly = True
        txtFhyo5_1Kingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFhyo5_1Kingaku7F.Size = New System.Drawing.Size(142, 25)
        txtFhyo5_1Kingaku7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku7F.TabIndex = 36
        txtFhyo5_1Kingaku7F.TabStop = False
        txtFhyo5_1Kingaku7F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        txtFhyo5_1Kingaku7F.Value = Nothing
        '
        'txtFhyo5_1Kingaku6F
        '
        txtFhyo5_1Kingaku6F.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        txtFhyo5_1Kingaku6F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo5_1Kingaku6F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        txtFhyo5_1Kingaku6F.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        txtFhyo5_1Kingaku6F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku6F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_1Kingaku6F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku6F.Location = New System.Drawing.Point(622, 57)
        txtFhyo5_1Kingaku6F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_1Kingaku6F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_1Kingaku6F.Name = "txtFhyo5_1Kingaku6F"
        txtFhyo5_1Kingaku6F.ReadOnly = True
        txtFhyo5_1Kingaku6F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFhyo5_1Kingaku6F.Size = New System.Drawing.Size(142, 25)
        txtFhyo5_1Kingaku6F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku6F.TabIndex = 32
        txtFhyo5_1Kingaku6F.TabStop = False
        txtFhyo5_1Kingaku6F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        txtFhyo5_1Kingaku6F.Value = Nothing
        '
        'lblFhyo5_1Kingaku9No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku9No.Appearance = Appearance1
        lblFhyo5_1Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku9No.Location = New System.Drawing.Point(158, 166)
        lblFhyo5_1Kingaku9No.Name = "lblFhyo5_1Kingaku9No"
        lblFhyo5_1Kingaku9No.Size = New System.Drawing.Size(20, 40)
        lblFhyo5_1Kingaku9No.TabIndex = 38
        lblFhyo5_1Kingaku9No.Text = "⑨"
        '
        'lblFhyo5_1Kingaku8No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku8No.Appearance = Appearance2
        lblFhyo5_1Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku8No.Location = New System.Drawing.Point(158, 125)
        lblFhyo5_1Kingaku8No.Name = "lblFhyo5_1Kingaku8No"
        lblFhyo5_1Kingaku8No.Size = New System.Drawing.Size(20, 40)
        lblFhyo5_1Kingaku8No.TabIndex = 30
        lblFhyo5_1Kingaku8No.Text = "⑧"
        '
        'lblFhyo5_1Kingaku8x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        lblFhyo5_1Kingaku8x2.Appearance = Appearance3
        lblFhyo5_1Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku8x2.JustifyFull = True
        lblFhyo5_1Kingaku8x2.JustifyPaddingLeft = 1
        lblFhyo5_1Kingaku8x2.JustifyPaddingRight = 1
        lblFhyo5_1Kingaku8x2.Location = New System.Drawing.Point(25, 145)
        lblFhyo5_1Kingaku8x2.Name = "lblFhyo5_1Kingaku8x2"
        lblFhyo5_1Kingaku8x2.Size = New System.Drawing.Size(132, 20)
        lblFhyo5_1Kingaku8x2.TabIndex = 29
        lblFhyo5_1Kingaku8x2.Text = "（小売業等）"
        '
        'lblFhyo5_1Kingaku8x1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        lblFhyo5_1Kingaku8x1.Appearance = Appearance4
        lblFhyo5_1Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku8x1.JustifyFull = True
        lblFhyo5_1Kingaku8x1.JustifyPaddingLeft = 1
        lblFhyo5_1Kingaku8x1.JustifyPaddingRight = 1
        lblFhyo5_1Kingaku8x1.Location = New System.Drawing.Point(25, 125)
        lblFhyo5_1Kingaku8x1.Name = "lblFhyo5_1Kingaku8x1"
        lblFhyo5_1Kingaku8x1.Size = New System.Drawing.Size(132, 20)
        lblFhyo5_1Kingaku8x1.TabIndex = 28
        lblFhyo5_1Kingaku8x1.Text = "第二種事業"
        '
        'lblFhyo5_1Kingaku7No
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku7No.Appearance = Appearance5
        lblFhyo5_1Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku7No.Location = New System.Drawing.Point(158, 84)
        lblFhyo5_1Kingaku7No.Name = "lblFhyo5_1Kingaku7No"
        lblFhyo5_1Kingaku7No.Size = New System.Drawing.Size(20, 40)
        lblFhyo5_1Kingaku7No.TabIndex = 3
        lblFhyo5_1Kingaku7No.Text = "⑦"
        '
        'lblFhyo5_1Kingaku7x1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku7x1.Appearance = Appearance6
        lblFhyo5_1Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku7x1.JustifyFull = True
        lblFhyo5_1Kingaku7x1.JustifyPaddingLeft = 1
        lblFhyo5_1Kingaku7x1.JustifyPaddingRight = 1
        lblFhyo5_1Kingaku7x1.Location = New System.Drawing.Point(25, 85)
        lblFhyo5_1Kingaku7x1.Name = "lblFhyo5_1Kingaku7x1"
        lblFhyo5_1Kingaku7x1.Size = New System.Drawing.Size(132, 20)
        lblFhyo5_1Kingaku7x1.TabIndex = 20
        lblFhyo5_1Kingaku7x1.Text = "第一種事業"
        '
        'JalnorexLine14
        '
        JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine14.Location = New System.Drawing.Point(24, 165)
        JalnorexLine14.Name = "JalnorexLine14"
        JalnorexLine14.Size = New System.Drawing.Size(798, 1)
        JalnorexLine14.TabIndex = 68
        JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine15.Location = New System.Drawing.Point(24, 124)
        JalnorexLine15.Name = "JalnorexLine15"
        JalnorexLine15.Size = New System.Drawing.Size(798, 1)
        JalnorexLine15.TabIndex = 67
        JalnorexLine15.TabStop = False
        '
        'lblFhyo5_1Kingaku6
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku6.Appearance = Appearance7
        lblFhyo5_1Kingaku6.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku6.JustifyFull = True
        lblFhyo5_1Kingaku6.JustifyPaddingLeft = 1
        lblFhyo5_1Kingaku6.JustifyPaddingRight = 1
        lblFhyo5_1Kingaku6.Location = New System.Drawing.Point(2, 43)
        lblFhyo5_1Kingaku6.Name = "lblFhyo5_1Kingaku6"
        lblFhyo5_1Kingaku6.Size = New System.Drawing.Size(155, 40)
        lblFhyo5_1Kingaku6.TabIndex = 12
        lblFhyo5_1Kingaku6.Text = "事業区分別の合計額"
        '
        'lblFhyo5_1Kingaku6No
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku6No.Appearance = Appearance8
        lblFhyo5_1Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku6No.Location = New System.Drawing.Point(158, 43)
        lblFhyo5_1Kingaku6No.Name = "lblFhyo5_1Kingaku6No"
        lblFhyo5_1Kingaku6No.Size = New System.Drawing.Size(20, 40)
        lblFhyo5_1Kingaku6No.TabIndex = 13
        lblFhyo5_1Kingaku6No.Text = "⑥"
        '
        'JalnorexLine17
        '
        JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine17.Location = New System.Drawing.Point(157, 42)
        JalnorexLine17.Name = "JalnorexLine17"
        JalnorexLine17.Size = New System.Drawing.Size(1, 287)
        JalnorexLine17.TabIndex = 65
        JalnorexLine17.TabStop = False
        '
        'JalnorexLine27
        '
        JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine27.Location = New System.Drawing.Point(24, 83)
        JalnorexLine27.Name = "JalnorexLine27"
        JalnorexLine27.Size = New System.Drawing.Size(798, 1)
        JalnorexLine27.TabIndex = 63
        JalnorexLine27.TabStop = False
        '
        'lblInput3Sub1KbnF2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        lblInput3Sub1KbnF2.Appearance = Appearance9
        lblInput3Sub1KbnF2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnF2.Location = New System.Drawing.Point(620, 22)
        lblInput3Sub1KbnF2.Name = "lblInput3Sub1KbnF2"
        lblInput3Sub1KbnF2.Size = New System.Drawing.Size(200, 20)
        lblInput3Sub1KbnF2.TabIndex = 11
        lblInput3Sub1KbnF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        '
        'lblInput3Sub1KbnF1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        lblInput3Sub1KbnF1.Appearance = Appearance10
        lblInput3Sub1KbnF1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnF1.Location = New System.Drawing.Point(620, 2)
        lblInput3Sub1KbnF1.Name = "lblInput3Sub1KbnF1"
        lblInput3Sub1KbnF1.Size = New System.Drawing.Size(200, 20)
        lblInput3Sub1KbnF1.TabIndex = 4
        lblInput3Sub1KbnF1.Text = "合計 Ｆ"
        '
        'lblInput3Sub1KbnE2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        lblInput3Sub1KbnE2.Appearance = Appearance11
        lblInput3Sub1KbnE2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnE2.Location = New System.Drawing.Point(473, 22)
        lblInput3Sub1KbnE2.Name = "lblInput3Sub1KbnE2"
        lblInput3Sub1KbnE2.Size = New System.Drawing.Size(144, 20)
        lblInput3Sub1KbnE2.TabIndex = 10
        lblInput3Sub1KbnE2.Text = "Ｅ"
        '
        'lblInput3Sub1KbnE1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        lblInput3Sub1KbnE1.Appearance = Appearance12
        lblInput3Sub1KbnE1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnE1.Location = New System.Drawing.Point(473, 2)
        lblInput3Sub1KbnE1.Name = "lblInput3Sub1KbnE1"
        lblInput3Sub1KbnE1.Size = New System.Drawing.Size(144, 20)
        lblInput3Sub1KbnE1.TabIndex = 3
        lblInput3Sub1KbnE1.Text = "税率7.8％適用分"
        '
        'lblInput3Sub1KbnD2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        lblInput3Sub1KbnD2.Appearance = Appearance13
        lblInput3Sub1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnD2.Location = New System.Drawing.Point(326, 22)
        lblInput3Sub1KbnD2.Name = "lblInput3Sub1KbnD2"
        lblInput3Sub1KbnD2.Size = New System.Drawing.Size(144, 20)
        lblInput3Sub1KbnD2.TabIndex = 9
        lblInput3Sub1KbnD2.Text = "Ｄ"
        '
        'lblInput3Sub1KbnD1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        lblInput3Sub1KbnD1.Appearance = Appearance14
        lblInput3Sub1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnD1.Location = New System.Drawing.Point(326, 2)
        lblInput3Sub1KbnD1.Name = "lblInput3Sub1KbnD1"
        lblInput3Sub1KbnD1.Size = New System.Drawing.Size(144, 20)
        lblInput3Sub1KbnD1.TabIndex = 2
        lblInput3Sub1KbnD1.Text = "税率6.24％適用分"
        '
        'lblInput3Sub1KbnX2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        lblInput3Sub1KbnX2.Appearance = Appearance15
        lblInput3Sub1KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnX2.Location = New System.Drawing.Point(179, 22)
        lblInput3Sub1KbnX2.Name = "lblInput3Sub1KbnX2"
        lblInput3Sub1KbnX2.Size = New System.Drawing.Size(144, 20)
        lblInput3Sub1KbnX2.TabIndex = 8
        lblInput3Sub1KbnX2.Text = "Ｘ"
        '
        'JalnorexLine28
        '
        JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine28.Location = New System.Drawing.Point(619, 0)
        JalnorexLine28.Name = "JalnorexLine28"
        JalnorexLine28.Size = New System.Drawing.Size(1, 330)
        JalnorexLine28.TabIndex = 55
        JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine29.Location = New System.Drawing.Point(472, 0)
        JalnorexLine29.Name = "JalnorexLine29"
        JalnorexLine29.Size = New System.Drawing.Size(1, 330)
        JalnorexLine29.TabIndex = 54
        JalnorexLine29.TabStop = False
        '
        'lblInput3Sub1KbnX1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        lblInput3Sub1KbnX1.Appearance = Appearance16
        lblInput3Sub1KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1KbnX1.Location = New System.Drawing.Point(179, 2)
        lblInput3Sub1KbnX1.Name = "lblInput3Sub1KbnX1"
        lblInput3Sub1KbnX1.Size = New System.Drawing.Size(144, 20)
        lblInput3Sub1KbnX1.TabIndex = 1
        lblInput3Sub1KbnX1.Text = "旧税率分小計"
        '
        'JalnorexLine30
        '
        JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine30.Location = New System.Drawing.Point(325, 0)
        JalnorexLine30.Name = "JalnorexLine30"
        JalnorexLine30.Size = New System.Drawing.Size(1, 330)
        JalnorexLine30.TabIndex = 53
        JalnorexLine30.TabStop = False
        '
        'lblInput3Sub1Komoku
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        lblInput3Sub1Komoku.Appearance = Appearance17
        lblInput3Sub1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1Komoku.JustifyFull = True
        lblInput3Sub1Komoku.JustifyPaddingLeft = 20
        lblInput3Sub1Komoku.JustifyPaddingRight = 20
        lblInput3Sub1Komoku.Location = New System.Drawing.Point(2, 2)
        lblInput3Sub1Komoku.Name = "lblInput3Sub1Komoku"
        lblInput3Sub1Komoku.Size = New System.Drawing.Size(176, 40)
        lblInput3Sub1Komoku.TabIndex = 0
        lblInput3Sub1Komoku.Text = "項目"
        '
        'JalnorexLine31
        '
        JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine31.Location = New System.Drawing.Point(178, 0)
        JalnorexLine31.Name = "JalnorexLine31"
        JalnorexLine31.Size = New System.Drawing.Size(1, 330)
        JalnorexLine31.TabIndex = 51
        JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine32.Location = New System.Drawing.Point(0, 42)
        JalnorexLine32.Name = "JalnorexLine32"
        JalnorexLine32.Size = New System.Drawing.Size(822, 1)
        JalnorexLine32.TabIndex = 52
        JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Right
        JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine33.LineWidth = 2
        JalnorexLine33.Location = New System.Drawing.Point(821, 2)
        JalnorexLine33.Name = "JalnorexLine33"
        JalnorexLine33.Size = New System.Drawing.Size(2, 327)
        JalnorexLine33.TabIndex = 7
        JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        JalnorexLine34.Dock = System.Windows.Forms.DockStyle.Bottom
        JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine34.LineWidth = 2
        JalnorexLine34.Location = New System.Drawing.Point(2, 329)
        JalnorexLine34.Name = "JalnorexLine34"
        JalnorexLine34.Size = New System.Drawing.Size(821, 2)
        JalnorexLine34.TabIndex = 59
        JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        JalnorexLine35.Dock = System.Windows.Forms.DockStyle.Top
        JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine35.LineWidth = 2
        JalnorexLine35.Location = New System.Drawing.Point(2, 0)
        JalnorexLine35.Name = "JalnorexLine35"
        JalnorexLine35.Size = New System.Drawing.Size(821, 2)
        JalnorexLine35.TabIndex = 1
        JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        JalnorexLine36.Dock = System.Windows.Forms.DockStyle.Left
        JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine36.LineWidth = 2
        JalnorexLine36.Location = New System.Drawing.Point(0, 0)
        JalnorexLine36.Name = "JalnorexLine36"
        JalnorexLine36.Size = New System.Drawing.Size(2, 331)
        JalnorexLine36.TabIndex = 0
        JalnorexLine36.TabStop = False
        '
        'lblFhyo5_1Kingaku7x2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku7x2.Appearance = Appearance18
        lblFhyo5_1Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblFhyo5_1Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo5_1Kingaku7x2.JustifyFull = True
        lblFhyo5_1Kingaku7x2.JustifyPaddingLeft = 1
        lblFhyo5_1Kingaku7x2.JustifyPaddingRight = 1
        lblFhyo5_1Kingaku7x2.Location = New System.Drawing.Point(25, 104)
        lblFhyo5_1Kingaku7x2.Name = "lblFhyo5_1Kingaku7x2"
        lblFhyo5_1Kingaku7x2.Size = New System.Drawing.Size(132, 20)
        lblFhyo5_1Kingaku7x2.TabIndex = 21
        lblFhyo5_1Kingaku7x2.Text = "（卸売業）"
        '
        'JalnorexLine38
        '
        JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine38.Location = New System.Drawing.Point(24, 84)
        JalnorexLine38.Name = "JalnorexLine38"
        JalnorexLine38.Size = New System.Drawing.Size(1, 245)
        JalnorexLine38.TabIndex = 65
        JalnorexLine38.TabStop = False
        '
        'lblInput3Sub1KbnF4
        '
        lblInput3Sub1KbnF4.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput3Sub1KbnF4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        lblInput3Sub1KbnF4.Location = New System.Drawing.Point(767, 64)
        lblInput3Sub1KbnF4.Name = "lblInput3Sub1KbnF4"
        lblInput3Sub1KbnF4.Size = New System.Drawing.Size(36, 20)
        lblInput3Sub1KbnF4.TabIndex = 19
        lblInput3Sub1KbnF4.Text = "割合"
        '
        'lblInput3Sub1SubTitle
        '
        lblInput3Sub1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(237, 242, 242)
        lblInput3Sub1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Sub1SubTitle.Location = New System.Drawing.Point(8, 563)
        lblInput3Sub1SubTitle.Name = "lblInput3Sub1SubTitle"
        lblInput3Sub1SubTitle.Size = New System.Drawing.Size(360, 16)
        lblInput3Sub1SubTitle.TabIndex = 5
        lblInput3Sub1SubTitle.Text = "(1) 事業区分別の課税売上高（税抜き）の明細"
        '
        'lblInput3Title
        '
        lblInput3Title.BackColorInternal = System.Drawing.Color.FromArgb(237, 242, 242)
        lblInput3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput3Title.Location = New System.Drawing.Point(2, 545)
        lblInput3Title.Name = "lblInput3Title"
        lblInput3Title.Size = New System.Drawing.Size(470, 16)
        lblInput3Title.TabIndex = 4
        lblInput3Title.Text = "Ⅲ ２種類以上の事業を営む事業者の場合の控除対象仕入税額"
        '
        'pnlInput2
        '
        pnlInput2.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        pnlInput2.Controls.Add(lblInput2KbnXUnit1)
        pnlInput2.Controls.Add(lblInput2KbnDUnit1)
        pnlInput2.Controls.Add(lblInput2KbnEUnit1)
        pnlInput2.Controls.Add(lblInput2KbnFUnit1)
        pnlInput2.Controls.Add(txtFhyo5_1Shiireritsu)
        pnlInput2.Controls.Add(lblFhyo5_1Kingaku5)
        pnlInput2.Controls.Add(txtFhyo5_1Kingaku5E)
        pnlInput2.Controls.Add(txtFhyo5_1Kingaku5D)
        pnlInput2.Controls.Add(txtFhyo5_1Kingaku5X)
        pnlInput2.Controls.Add(txtFhyo5_1Kingaku5F)
        pnlInput2.Controls.Add(lblFhyo5_1Kingaku5No)
        pnlInput2.Controls.Add(JalnorexLine16)
        pnlInput2.Controls.Add(lblInput2KbnF2)
        pnlInput2.Controls.Add(lblInput2KbnF1)
        pnlInput2.Controls.Add(lblInput2KbnE2)
        pnlInput2.Controls.Add(lblInput2KbnE1)
        pnlInput2.Controls.Add(lblInput2KbnD2)
        pnlInput2.Controls.Add(lblInput2KbnD1)
        pnlInput2.Controls.Add(lblInput2KbnX2)
        pnlInput2.Controls.Add(JalnorexLine18)
        pnlInput2.Controls.Add(JalnorexLine19)
        pnlInput2.Controls.Add(lblInput2KbnX1)
        pnlInput2.Controls.Add(JalnorexLine20)
        pnlInput2.Controls.Add(lblInput2Komoku)
        pnlInput2.Controls.Add(JalnorexLine21)
        pnlInput2.Controls.Add(JalnorexLine22)
        pnlInput2.Controls.Add(JalnorexLine23)
        pnlInput2.Controls.Add(JalnorexLine24)
        pnlInput2.Controls.Add(JalnorexLine25)
        pnlInput2.Controls.Add(JalnorexLine26)
        pnlInput2.Location = New System.Drawing.Point(0, 439)
        pnlInput2.Name = "pnlInput2"
        pnlInput2.Size = New System.Drawing.Size(823, 84)
        pnlInput2.TabIndex = 3
        '
        'lblInput2KbnXUnit1
        '
        lblInput2KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput2KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblInput2KbnXUnit1.Location = New System.Drawing.Point(324, 45)
        lblInput2KbnXUnit1.Name = "lblInput2KbnXUnit1"
        lblInput2KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        lblInput2KbnXUnit1.TabIndex = 1780
        lblInput2KbnXUnit1.Text = "円"
        '
        'lblInput2KbnDUnit1
        '
        lblInput2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        lblInput2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
