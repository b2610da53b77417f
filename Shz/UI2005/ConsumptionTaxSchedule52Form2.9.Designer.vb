Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        ' 
        ' lblInput3Sub3x1SubTitle
        ' 
        Me.lblInput3Sub3x1SubTitle.TabIndex = 7
        Me.lblInput3Sub3x1SubTitle.Text = "イ 原則計算を適用する場合"
        ' 
        ' lblInput3Sub3SubTitle
        ' 
        Me.lblInput3Sub3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3SubTitle.Location = New System.Drawing.Point(8, 1200)
        Me.lblInput3Sub3SubTitle.Name = "lblInput3Sub3SubTitle"
        Me.lblInput3Sub3SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3SubTitle.TabIndex = 6
        Me.lblInput3Sub3SubTitle.Text = "(3) 控除対象仕入税額の計算式区分の明細"
        ' 
        ' pnlInput3Sub3x1
        ' 
        Me.pnlInput3Sub3x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x1.Controls.Add(Me.BracketRightLine)
        Me.pnlInput3Sub3x1.Controls.Add(Me.BracketRightTopLine)
        Me.pnlInput3Sub3x1.Controls.Add(Me.BracketRightBottomLine)
        Me.pnlInput3Sub3x1.Controls.Add(Me.BracketLeftBottomLine)
        Me.pnlInput3Sub3x1.Controls.Add(Me.BracketLeftTopLine)
        Me.pnlInput3Sub3x1.Controls.Add(Me.BracketLeftLine)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku18x1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblKomokuBango18)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku18x2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnAUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnBUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnCUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnDUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku18C)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku18B)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku18A)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku18D)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnD2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnD1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnC2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnC1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnB2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnB1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnA2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine58)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine59)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnA1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub1x1Keisanshiki)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine63)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine64)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku18x3)
        Me.pnlInput3Sub3x1.Location = New System.Drawing.Point(1, 1238)
        Me.pnlInput3Sub3x1.Name = "pnlInput3Sub3x1"
        Me.pnlInput3Sub3x1.Size = New System.Drawing.Size(903, 86)
        Me.pnlInput3Sub3x1.TabIndex = 6
        ' 
        ' BracketRightLine
        ' 
        Me.BracketRightLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketRightLine.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.BracketRightLine.Location = New System.Drawing.Point(307, 52)
        Me.BracketRightLine.Name = "lnKikkoKakkoR"
        Me.BracketRightLine.Size = New System.Drawing.Size(1, 26)
        Me.BracketRightLine.TabIndex = 1796
        Me.BracketRightLine.TabStop = False
        ' 
        ' BracketRightTopLine
        ' 
        Me.BracketRightTopLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketRightTopLine.LineType = Framework.UI.JalnorexLine.LineTypes.TopLeftLine
        Me.BracketRightTopLine.Location = New System.Drawing.Point(304, 48)
        Me.BracketRightTopLine.Name = "lnKikkoKakkoRT"
        Me.BracketRightTopLine.Size = New System.Drawing.Size(4, 4)
        Me.BracketRightTopLine.TabIndex = 1798
        Me.BracketRightTopLine.TabStop = False
        ' 
        ' BracketRightBottomLine
        ' 
        Me.BracketRightBottomLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketRightBottomLine.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeftLine
        Me.BracketRightBottomLine.Location = New System.Drawing.Point(304, 76)
        Me.BracketRightBottomLine.Name = "lnKikkoKakkoRB"
        Me.BracketRightBottomLine.Size = New System.Drawing.Size(4, 4)
        Me.BracketRightBottomLine.TabIndex = 1797
        Me.BracketRightBottomLine.TabStop = False
        ' 
        ' BracketLeftBottomLine
        ' 
        Me.BracketLeftBottomLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketLeftBottomLine.LineType = Framework.UI.JalnorexLine.LineTypes.TopLeftLine
        Me.BracketLeftBottomLine.Location = New System.Drawing.Point(62, 76)
        Me.BracketLeftBottomLine.Name = "lnKikkoKakkoLB"
        Me.BracketLeftBottomLine.Size = New System.Drawing.Size(4, 4)
        Me.BracketLeftBottomLine.TabIndex = 1795
        Me.BracketLeftBottomLine.TabStop = False
        ' 
        ' BracketLeftTopLine
        ' 
        Me.BracketLeftTopLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketLeftTopLine.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLeftLine
        Me.BracketLeftTopLine.Location = New System.Drawing.Point(62, 48)
        Me.BracketLeftTopLine.Name = "lnKikkoKakkoLT"
        Me.BracketLeftTopLine.Size = New System.Drawing.Size(4, 4)
        Me.BracketLeftTopLine.TabIndex = 1794
        Me.BracketLeftTopLine.TabStop = False
        ' 
        ' BracketLeftLine
        ' 
        Me.BracketLeftLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketLeftLine.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.BracketLeftLine.Location = New System.Drawing.Point(62, 50)
        Me.BracketLeftLine.Name = "lnKikkoKakkoL"
        Me.BracketLeftLine.Size = New System.Drawing.Size(1, 26)
        Me.BracketLeftLine.TabIndex = 1793
        Me.BracketLeftLine.TabStop = False
        ' 
        ' lblFhyo5_2Kingaku18x1
        ' 
        Me.lblFhyo5_2Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblFhyo5_2Kingaku18x1.Location = New System.Drawing.Point(2, 58)
        Me.lblFhyo5_2Kingaku18x1.Name = "lblFhyo5_2Kingaku18x1"
        Me.lblFhyo5_2Kingaku18x1.Size = New System.Drawing.Size(61, 20)
        Me.lblFhyo5_2Kingaku18x1.TabIndex = 11
        Me.lblFhyo5_2Kingaku18x1.Text = "④みなし仕入率"
        ' 
        ' JalnorexLine41
        ' 
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(310, 43)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine41.TabIndex = 65
        Me.JalnorexLine41.TabStop = False
        ' 
        ' lblKomokuBango18
        ' 
        Dim appearance1 As New Infragistics.Win.Appearance()
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKomokuBango18.Appearance = appearance1
        Me.lblKomokuBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango18.Location = New System.Drawing.Point(312, 44)
        Me.lblKomokuBango18.Name = "lblKomokuBango18"
        Me.lblKomokuBango18.Size = New System.Drawing.Size(18, 39)
        Me.lblKomokuBango18.TabIndex = 14
        Me.lblKomokuBango18.Text = "⑱"
        ' 
        ' lblFhyo5_2Kingaku18x2
        ' 
        Me.lblFhyo5_2Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku18x2.Location = New System.Drawing.Point(64, 50)
        Me.lblFhyo5_2Kingaku18x2.Name = "lblFhyo5_2Kingaku18x2"
        Me.lblFhyo5_2Kingaku18x2.Size = New System.Drawing.Size(243, 14)
        Me.lblFhyo5_2Kingaku18x2.TabIndex = 12
        Me.lblFhyo5_2Kingaku18x2.Text = "⑬×90％＋⑭×80％＋⑮×70％＋⑯×60％＋⑰×50％"
        ' 
        ' lblInput3Sub3x1KbnAUnit1
        ' 
        Me.lblInput3Sub3x1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        Me.lblInput3Sub3x1KbnAUnit1.Name = "lblInput3Sub3x1KbnAUnit1"
        Me.lblInput3Sub3x1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnAUnit1.TabIndex = 1792
        Me.lblInput3Sub3x1KbnAUnit1.Text = "円"
        ' 
        ' lblInput3Sub3x1KbnBUnit1
        ' 
        Me.lblInput3Sub3x1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x1KbnBUnit1.Name = "lblInput3Sub3x1KbnBUnit1"
        Me.lblInput3Sub3x1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnBUnit1.TabIndex = 1791
        Me.lblInput3Sub3x1KbnBUnit1.Text = "円"
        ' 
        ' lblInput3Sub3x1KbnCUnit1
        ' 
        Me.lblInput3Sub3x1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x1KbnCUnit1.Name = "lblInput3Sub3x1KbnCUnit1"
        Me.lblInput3Sub3x1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnCUnit1.TabIndex = 1790
        Me.lblInput3Sub3x1KbnCUnit1.Text = "円"
        ' 
        ' lblInput3Sub3x1KbnDUnit1
        ' 
        Me.lblInput3Sub3x1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnDUnit1.Location = New System.Drawing.Point(887, 45)
        Me.lblInput3Sub3x1KbnDUnit1.Name = "lblInput3Sub3x1KbnDUnit1"
        Me.lblInput3Sub3x1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x1KbnDUnit1.TabIndex = 1789
        Me.lblInput3Sub3x1KbnDUnit1.Text = "円"
        ' 
        ' txtFhyo5_2Kingaku18C
        ' 
        Me.txtFhyo5_2Kingaku18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18C.Location = New System.Drawing.Point(619, 57)
        Me.txtFhyo5_2Kingaku18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18C.Name = "txtFhyo5_2Kingaku18C"
        Me.txtFhyo5_2Kingaku18C.ReadOnly = True
        Me.txtFhyo5_2Kingaku18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku18C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18C.TabIndex = 80
        Me.txtFhyo5_2Kingaku18C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku18C.Value = Nothing
        ' 
        ' txtFhyo5_2Kingaku18B
        ' 
        Me.txtFhyo5_2Kingaku18B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku18B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku18B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18B.Location = New System.Drawing.Point(476, 57)
        Me.txtFhyo5_2Kingaku18B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18B.Name = "txtFhyo5_2Kingaku18B"
        Me.txtFhyo5_2Kingaku18B.ReadOnly = True
        Me.txtFhyo5_2Kingaku18B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku18B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku18B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18B.TabIndex = 79
        Me.txtFhyo5_2Kingaku18B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku18B.Value = Nothing
        ' 
        ' txtFhyo5_2Kingaku18A
        ' 
        Me.txtFhyo5_2Kingaku18A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18A.Location = New System.Drawing.Point(333, 57)
        Me.txtFhyo5_2Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18A.Name = "txtFhyo5_2Kingaku18A"
        Me.txtFhyo5_2Kingaku18A.ReadOnly = True
        Me.txtFhyo5_2Kingaku18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku18A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18A.TabIndex = 78
        Me.txtFhyo5_2Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku18A.Value = Nothing
        ' 
        ' txtFhyo5_2Kingaku18D
        ' 
        Me.txtFhyo5_2Kingaku18D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku18D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku18D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku18D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku18D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku18D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku18D.Location = New System.Drawing.Point(762, 57)
        Me.txtFhyo5_2Kingaku18D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku18D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku18D.Name = "txtFhyo5_2Kingaku18D"
        Me.txtFhyo5_2Kingaku18D.ReadOnly = True
        Me.txtFhyo5_2Kingaku18D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.[Auto], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku18D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku18D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku18D.TabIndex = 81
        Me.txtFhyo5_2Kingaku18D.TabStop = False
        Me.txtFhyo5_2Kingaku18D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku18D.Value = Nothing
        ' 
        ' lblInput3Sub3x1KbnD2
        ' 
        Dim appearance2 As New Infragistics.Win.Appearance()
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnD2.Appearance = appearance2
        Me.lblInput3Sub3x1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnD2.Location = New System.Drawing.Point(762, 22)
        Me.lblInput3Sub3x1KbnD2.Name = "lblInput3Sub3x1KbnD2"
        Me.lblInput3Sub3x1KbnD2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnD2.TabIndex = 9
        Me.lblInput3Sub3x1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        ' 
        ' lblInput3Sub3x1KbnD1
        ' 
        Dim appearance3 As New Infragistics.Win.Appearance()
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnD1.Appearance = appearance3
        Me.lblInput3Sub3x1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnD1.Location = New System.Drawing.Point(762, 2)
        Me.lblInput3Sub3x1KbnD1.Name = "lblInput3Sub3x1KbnD1"
        Me.lblInput3Sub3x1KbnD1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x1KbnD1.TabIndex = 8
        Me.lblInput3Sub3x1KbnD1.Text = "合計 Ｄ"
        ' 
        ' lblInput3Sub3x1KbnC2
        ' 
        Dim appearance4 As New Infragistics.Win.Appearance()
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnC2.Appearance = appearance4
        Me.lblInput3Sub3x1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnC2.Location = New System.Drawing.Point(619, 22)
        Me.lblInput3Sub3x1KbnC2.Name = "lblInput3Sub3x1KbnC2"
        Me.lblInput3Sub3x1KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnC2.TabIndex = 7
        Me.lblInput3Sub3x1KbnC2.Text = "Ｃ"
        ' 
        ' lblInput3Sub3x1KbnC1
        ' 
        Dim appearance5 As New Infragistics.Win.Appearance()
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnC1.Appearance = appearance5
        Me.lblInput3Sub3x1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnC1.Location = New System.Drawing.Point(619, 2)
        Me.lblInput3Sub3x1KbnC1.Name = "lblInput3Sub3x1KbnC1"
        Me.lblInput3Sub3x1KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnC1.TabIndex = 6
        Me.lblInput3Sub3x1KbnC1.Text = "税率6.3％適用分"
        ' 
        ' lblInput3Sub3x1KbnB2
        ' 
        Dim appearance6 As New Infragistics.Win.Appearance()
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnB2.Appearance = appearance6
        Me.lblInput3Sub3x1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnB2.Location = New System.Drawing.Point(476, 22)
        Me.lblInput3Sub3x1KbnB2.Name = "lblInput3Sub3x1KbnB2"
        Me.lblInput3Sub3x1KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnB2.TabIndex = 4
        Me.lblInput3Sub3x1KbnB2.Text = "Ｂ"
        ' 
        ' lblInput3Sub3x1KbnB1
        ' 
        Dim appearance7 As New Infragistics.Win.Appearance()
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnB1.Appearance = appearance7
        Me.lblInput3Sub3x1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnB1.Location = New System.Drawing.Point(476, 2)
        Me.lblInput3Sub3x1KbnB1.Name = "lblInput3Sub3x1KbnB1"
        Me.lblInput3Sub3x1KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnB1.TabIndex = 3
        Me.lblInput3Sub3x1KbnB1.Text = "税率４％適用分"
        ' 
        ' lblInput3Sub3x1KbnA2
        ' 
        Dim appearance8 As New Infragistics.Win.Appearance()
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x1KbnA2.Appearance = appearance8
        Me.lblInput3Sub3x1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnA2.Location = New System.Drawing.Point(333, 22)
        Me.lblInput3Sub3x1KbnA2.Name = "lblInput3Sub3x1KbnA2"
        Me.lblInput3Sub3x1KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnA2.TabIndex = 2
        Me.lblInput3Sub3x1KbnA2.Text = "Ａ"
        ' 
        ' JalnorexLine58
        ' 
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine58.Location = New System.Drawing.Point(759, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine58.TabIndex = 55
        Me.JalnorexLine58.TabStop = False
        ' 
        ' JalnorexLine59
        ' 
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine59.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine59.TabIndex = 5
        Me.JalnorexLine59.TabStop = False
        ' 
        ' lblInput3Sub3x1KbnA1
        ' 
        Dim appearance9 As New Infragistics.Win.Appearance()
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x1KbnA1.Appearance = appearance9
        Me.lblInput3Sub3x1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1KbnA1.Location = New System.Drawing.Point(333, 2)
        Me.lblInput3Sub3x1KbnA1.Name = "lblInput3Sub3x1KbnA1"
        Me.lblInput3Sub3x1KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x1KbnA1.TabIndex = 1
        Me.lblInput3Sub3x1KbnA1.Text = "税率３％適用分"
        ' 
        ' JalnorexLine60
        ' 
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine60.Location = New System.Drawing.Point(473, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine60.TabIndex = 53
        Me.JalnorexLine60.TabStop = False
        ' 
        ' lblInput3Sub1x1Keisanshiki
        ' 
        Dim appearance10 As New Infragistics.Win.Appearance()
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1x1Keisanshiki.Appearance = appearance10
        Me.lblInput3Sub1x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub1x1Keisanshiki.Name = "lblInput3Sub1x1Keisanshiki"
        Me.lblInput3Sub1x1Keisanshiki.Size = New System.Drawing.Size(328, 40)
        Me.lblInput3Sub1x1Keisanshiki.TabIndex = 0
        Me.lblInput3Sub1x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        ' 
        ' JalnorexLine61
        ' 
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine61.Location = New System.Drawing.Point(330, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine61.TabIndex = 51
        Me.JalnorexLine61.TabStop = False
        ' 
        ' JalnorexLine62
        ' 
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(903, 1)
        Me.JalnorexLine62.TabIndex = 10
        Me.JalnorexLine62.TabStop = False
        ' 
        ' JalnorexLine63
        ' 
        Me.JalnorexLine63.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(901, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine63.TabIndex = 3
        Me.JalnorexLine63.TabStop = False
        ' 
        ' JalnorexLine64
        ' 
        Me.JalnorexLine64.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine64.LineWidth = 2
        Me.JalnorexLine64.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine64.TabIndex = 19
        Me.JalnorexLine64.TabStop = False
        ' 
        ' JalnorexLine65
        ' 
        Me.JalnorexLine65.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine65.LineWidth = 2
        Me.JalnorexLine65.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine65.TabIndex = 1
        Me.JalnorexLine65.TabStop = False
        ' 
        ' JalnorexLine66
        ' 
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine66.LineWidth = 2
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine66.TabIndex = 0
        Me.JalnorexLine66.TabStop = False
        ' 
        ' lblFhyo5_2Kingaku18x3
        ' 
        Me.lblFhyo5_2Kingaku18x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku18x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblFhyo5_2Kingaku18x3.JustifyFull = True
        Me.lblFhyo5_2Kingaku18x3.Location = New System.Drawing.Point(64, 64)
        Me.lblFhyo5_2Kingaku18x3.Name = "lblFhyo5_2Kingaku18x3"
        Me.lblFhyo5_2Kingaku18x3.Size = New System.Drawing.Size(243, 14)
        Me.lblFhyo5_2Kingaku18x3.TabIndex = 13
        Me.lblFhyo5_2Kingaku18x3.Text = "　⑫　"
    End Sub

End Class
