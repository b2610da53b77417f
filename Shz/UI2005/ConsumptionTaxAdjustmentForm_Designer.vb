Partial Class frmShz10PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5_2Kingaku20x3
        '
        Me.lblFhyo5_2Kingaku20x3.Size = New System.Drawing.Size(245, 14)
        Me.lblFhyo5_2Kingaku20x3.TabIndex = 13
        Me.lblFhyo5_2Kingaku20x3.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku20x1
        '
        Me.lblFhyo5_2Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblFhyo5_2Kingaku20x1.Location = New System.Drawing.Point(6, 57)
        Me.lblFhyo5_2Kingaku20x1.Name = "lblFhyo5_2Kingaku20x1"
        Me.lblFhyo5_2Kingaku20x1.Size = New System.Drawing.Size(69, 11)
        Me.lblFhyo5_2Kingaku20x1.TabIndex = 11
        Me.lblFhyo5_2Kingaku20x1.Text = "④×みなし仕入率"
        '
        'lnKikkoKakkoRT
        '
        Me.lnKikkoKakkoRT.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoRT.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right_Top
        Me.lnKikkoKakkoRT.Location = New System.Drawing.Point(321, 48)
        Me.lnKikkoKakkoRT.Name = "lnKikkoKakkoRT"
        Me.lnKikkoKakkoRT.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoRT.TabIndex = 1798
        Me.lnKikkoKakkoRT.TabStop = False
        '
        'lnKikkoKakkoLT
        '
        Me.lnKikkoKakkoLT.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoLT.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left_Top
        Me.lnKikkoKakkoLT.Location = New System.Drawing.Point(77, 48)
        Me.lnKikkoKakkoLT.Name = "lnKikkoKakkoLT"
        Me.lnKikkoKakkoLT.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoLT.TabIndex = 1794
        Me.lnKikkoKakkoLT.TabStop = False
        '
        'lnKikkoKakkoL
        '
        Me.lnKikkoKakkoL.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoL.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.lnKikkoKakkoL.Location = New System.Drawing.Point(77, 50)
        Me.lnKikkoKakkoL.Name = "lnKikkoKakkoL"
        Me.lnKikkoKakkoL.Size = New System.Drawing.Size(1, 26)
        Me.lnKikkoKakkoL.TabIndex = 1793
        Me.lnKikkoKakkoL.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine41.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine41.TabIndex = 65
        Me.JalnorexLine41.TabStop = False
        '
        'lblFhyo5_2Kingaku20No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku20No.Appearance = Appearance2
        Me.lblFhyo5_2Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku20No.Location = New System.Drawing.Point(338, 44)
        Me.lblFhyo5_2Kingaku20No.Name = "lblFhyo5_2Kingaku20No"
        Me.lblFhyo5_2Kingaku20No.Size = New System.Drawing.Size(18, 39)
        Me.lblFhyo5_2Kingaku20No.TabIndex = 14
        Me.lblFhyo5_2Kingaku20No.Text = "⑳"
        '
        'lblFhyo5_2Kingaku20x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku20x2.Appearance = Appearance1
        Me.lblFhyo5_2Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku20x2.Location = New System.Drawing.Point(78, 51)
        Me.lblFhyo5_2Kingaku20x2.Name = "lblFhyo5_2Kingaku20x2"
        Me.lblFhyo5_2Kingaku20x2.Size = New System.Drawing.Size(245, 14)
        Me.lblFhyo5_2Kingaku20x2.TabIndex = 12
        Me.lblFhyo5_2Kingaku20x2.Text = "⑭×90％＋⑮×80％＋⑯×70％＋⑰×60％＋⑱×50％＋⑲×40％"
        '
        'lblInput3Sub3x1KbnAUnit1
        '
        Me.lblInput3Sub3x1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnAUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x1KbnAUnit1.Name = "lblInput3Sub3x1KbnAUnit1"
        Me.lblInput3Sub3x1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnAUnit1.TabIndex = 1792
        Me.lblInput3Sub3x1KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnBUnit1
        '
        Me.lblInput3Sub3x1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnBUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x1KbnBUnit1.Name = "lblInput3Sub3x1KbnBUnit1"
        Me.lblInput3Sub3x1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnBUnit1.TabIndex = 1791
        Me.lblInput3Sub3x1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnCUnit1
        '
        Me.lblInput3Sub3x1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnCUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x1KbnCUnit1.Name = "lblInput3Sub3x1KbnCUnit1"
        Me.lblInput3Sub3x1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnCUnit1.TabIndex = 1790
        Me.lblInput3Sub3x1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x1KbnXUnit1
        '
        Me.lblInput3Sub3x1KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnXUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x1KbnXUnit1.Name = "lblInput3Sub3x1KbnXUnit1"
        Me.lblInput3Sub3x1KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnXUnit1.TabIndex = 1789
        Me.lblInput3Sub3x1KbnXUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku20C
        '
        Me.txtFhyo5_2Kingaku20C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20C.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtFhyo5_2Kingaku20C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20C.Location = New System.Drawing.Point(645, 57)
        Me.txtFhyo5_2Kingaku20C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20C.Name = "txtFhyo5_2Kingaku20C"
        Me.txtFhyo5_2Kingaku20C.ReadOnly = True
        Me.txtFhyo5_2Kingaku20C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20C.TabIndex = 87
        Me.txtFhyo5_2Kingaku20C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku20C.Value = Nothing
        '
        'txtFhyo5_2Kingaku20B
        '
        Me.txtFhyo5_2Kingaku20B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20B.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtFhyo5_2Kingaku20B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20B.Location = New System.Drawing.Point(502, 57)
        Me.txtFhyo5_2Kingaku20B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20B.Name = "txtFhyo5_2Kingaku20B"
        Me.txtFhyo5_2Kingaku20B.ReadOnly = True
        Me.txtFhyo5_2Kingaku20B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20B.TabIndex = 86
        Me.txtFhyo5_2Kingaku20B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku20B.Value = Nothing
        '
        'txtFhyo5_2Kingaku20A
        '
        Me.txtFhyo5_2Kingaku20A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtFhyo5_2Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20A.Location = New System.Drawing.Point(359, 57)
        Me.txtFhyo5_2Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20A.Name = "txtFhyo5_2Kingaku20A"
        Me.txtFhyo5_2Kingaku20A.ReadOnly = True
        Me.txtFhyo5_2Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20A.TabIndex = 85
        Me.txtFhyo5_2Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku20A.Value = Nothing
        '
        'txtFhyo5_2Kingaku20X
        '
        Me.txtFhyo5_2Kingaku20X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku20X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku20X.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtFhyo5_2Kingaku20X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku20X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku20X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku20X.Location = New System.Drawing.Point(788, 57)
        Me.txtFhyo5_2Kingaku20X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku20X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku20X.Name = "txtFhyo5_2Kingaku20X"
        Me.txtFhyo5_2Kingaku20X.ReadOnly = True
        Me.txtFhyo5_2Kingaku20X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku20X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku20X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku20X.TabIndex = 88
        Me.txtFhyo5_2Kingaku20X.TabStop = False
        Me.txtFhyo5_2Kingaku20X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku20X.Value = Nothing
        '
        'lblInput3Sub3x1KbnX2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnX2.Appearance = Appearance6
        Me.lblInput3Sub3x1KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnX2.Location = New System.Drawing.Point(788, 22)
        Me.lblInput3Sub3x1KbnX2.Name = "lblInput3Sub3x1KbnX2"
        Me.lblInput3Sub3x1KbnX2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnX2.TabIndex = 9
        Me.lblInput3Sub3x1KbnX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x1KbnX1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnX1.Appearance = Appearance3
        Me.lblInput3Sub3x1KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnX1.Location = New System.Drawing.Point(788, 2)
        Me.lblInput3Sub3x1KbnX1.Name = "lblInput3Sub3x1KbnX1"
        Me.lblInput3Sub3x1KbnX1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnX1.TabIndex = 8
        Me.lblInput3Sub3x1KbnX1.Text = "旧税率分小計 Ｘ"
        '
        'lblInput3Sub3x1KbnC2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnC2.Appearance = Appearance9
        Me.lblInput3Sub3x1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnC2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x1KbnC2.Name = "lblInput3Sub3x1KbnC2"
        Me.lblInput3Sub3x1KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnC2.TabIndex = 7
        Me.lblInput3Sub3x1KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x1KbnC1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnC1.Appearance = Appearance8
        Me.lblInput3Sub3x1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnC1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x1KbnC1.Name = "lblInput3Sub3x1KbnC1"
        Me.lblInput3Sub3x1KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnC1.TabIndex = 6
        Me.lblInput3Sub3x1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x1KbnB2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnB2.Appearance = Appearance5
        Me.lblInput3Sub3x1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnB2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x1KbnB2.Name = "lblInput3Sub3x1KbnB2"
        Me.lblInput3Sub3x1KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnB2.TabIndex = 4
        Me.lblInput3Sub3x1KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x1KbnB1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnB1.Appearance = Appearance4
        Me.lblInput3Sub3x1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnB1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x1KbnB1.Name = "lblInput3Sub3x1KbnB1"
        Me.lblInput3Sub3x1KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnB1.TabIndex = 3
        Me.lblInput3Sub3x1KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x1KbnA2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnA2.Appearance = Appearance7
        Me.lblInput3Sub3x1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnA2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x1KbnA2.Name = "lblInput3Sub3x1KbnA2"
        Me.lblInput3Sub3x1KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnA2.TabIndex = 2
        Me.lblInput3Sub3x1KbnA2.Text = "Ａ"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine58.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine58.TabIndex = 55
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine59.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine59.TabIndex = 5
        Me.JalnorexLine59.TabStop = False
        '
        'lblInput3Sub3x1KbnA1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnA1.Appearance = Appearance10
        Me.lblInput3Sub3x1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnA1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x1KbnA1.Name = "lblInput3Sub3x1KbnA1"
        Me.lblInput3Sub3x1KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnA1.TabIndex = 1
        Me.lblInput3Sub3x1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine60.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine60.TabIndex = 53
        Me.JalnorexLine60.TabStop = False
        '
        'lblInput3Sub1x1Keisanshiki
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1x1Keisanshiki.Appearance = Appearance11
        Me.lblInput3Sub1x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub1x1Keisanshiki.Name = "lblInput3Sub1x1Keisanshiki"
        Me.lblInput3Sub1x1Keisanshiki.Size = New System.Drawing.Size(354, 40)
        Me.lblInput3Sub1x1Keisanshiki.TabIndex = 0
        Me.lblInput3Sub1x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine61.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine61.TabIndex = 51
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(927, 1)
        Me.JalnorexLine62.TabIndex = 10
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine63.TabIndex = 3
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine64.LineWidth = 2
        Me.JalnorexLine64.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine64.TabIndex = 19
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine65.LineWidth = 2
        Me.JalnorexLine65.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine65.TabIndex = 1
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine66.LineWidth = 2
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine66.TabIndex = 0
        Me.JalnorexLine66.TabStop = False
        '
        'pnlInput3Sub2
        '
        Me.pnlInput3Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku19A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku19No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku19x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku19x1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine115)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnAUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnBUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnCUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnXUnit1)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14C)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14B)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14A)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13A)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku18x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku18x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku18No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku17x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku17x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku17No)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku18X)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku17X)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku16x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku16x2)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku16X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku15X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku14X)
        Me.pnlInput3Sub2.Controls.Add(Me.txtFhyo5_2Kingaku13X)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku16No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku15No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku15x2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku15x1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku14No)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku14x1)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku13)
        Me.pnlInput3Sub2.Controls.Add(Me.lblFhyo5_2Kingaku13No)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnX2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnX1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnC2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnC1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnB2)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnB1)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnA2)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput3Sub2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput3Sub2.Controls.Add(Me.lblInput3Sub2KbnA1)
    End Sub

End Class
