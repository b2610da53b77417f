Partial Public Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。コードエディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12A)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango12)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku12x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku12x1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine109)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnDUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnCUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnBUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnAUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblTani)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD3)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku11x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku11x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango11)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku10x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku10x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango10)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11D)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10D)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7A)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku9x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku9x2)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6D)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango9)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango8)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku8x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku8x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango7)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku7x1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku6)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango6)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnC2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnC1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnB2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnB1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnA2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnA1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1Komoku)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku7x2)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD4)
        Me.pnlInput3Sub1.Location = New System.Drawing.Point(0, 524)
        Me.pnlInput3Sub1.Name = "pnlInput3Sub1"
        Me.pnlInput3Sub1.Size = New System.Drawing.Size(823, 331)
        Me.pnlInput3Sub1.TabIndex = 4
        '
        'txtFhyo5_2Kingaku12DWariai
        '
        Me.txtFhyo5_2Kingaku12DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku12DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12DWariai.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku12DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku12DWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku12DWariai.Location = New System.Drawing.Point(769, 295)
        Me.txtFhyo5_2Kingaku12DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku12DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12DWariai.Name = "txtFhyo5_2Kingaku12DWariai"
        Me.txtFhyo5_2Kingaku12DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku12DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku12DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku12DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12DWariai.TabIndex = 58
        Me.txtFhyo5_2Kingaku12DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku12DWariai.Value = Nothing
        '
        'txtFhyo5_2Kingaku12D
        '
        Me.txtFhyo5_2Kingaku12D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku12D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12D.Location = New System.Drawing.Point(622, 295)
        Me.txtFhyo5_2Kingaku12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12D.Name = "txtFhyo5_2Kingaku12D"
        Me.txtFhyo5_2Kingaku12D.ReadOnly = True
        Me.txtFhyo5_2Kingaku12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku12D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12D.TabIndex = 57
        Me.txtFhyo5_2Kingaku12D.TabStop = False
        Me.txtFhyo5_2Kingaku12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku12D.Value = Nothing
        '
        'txtFhyo5_2Kingaku12C
        '
        Me.txtFhyo5_2Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12C.Location = New System.Drawing.Point(475, 295)
        Me.txtFhyo5_2Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12C.Name = "txtFhyo5_2Kingaku12C"
        Me.txtFhyo5_2Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku12C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12C.TabIndex = 56
        Me.txtFhyo5_2Kingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku12C.Value = Nothing
        '
        'txtFhyo5_2Kingaku12B
        '
        Me.txtFhyo5_2Kingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12B.Location = New System.Drawing.Point(328, 295)
        Me.txtFhyo5_2Kingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12B.Name = "txtFhyo5_2Kingaku12B"
        Me.txtFhyo5_2Kingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku12B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12B.TabIndex = 55
        Me.txtFhyo5_2Kingaku12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku12B.Value = Nothing
        '
        'txtFhyo5_2Kingaku12A
        '
        Me.txtFhyo5_2Kingaku12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku12A.Location = New System.Drawing.Point(181, 295)
        Me.txtFhyo5_2Kingaku12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12A.Name = "txtFhyo5_2Kingaku12A"
        Me.txtFhyo5_2Kingaku12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku12A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12A.TabIndex = 54
        Me.txtFhyo5_2Kingaku12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku12A.Value = Nothing
        '
        'lblKomokuBango12
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKomokuBango12.Appearance = Appearance31
        Me.lblKomokuBango12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango12.Location = New System.Drawing.Point(158, 289)
        Me.lblKomokuBango12.Name = "lblKomokuBango12"
        Me.lblKomokuBango12.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango12.TabIndex = 1788
        Me.lblKomokuBango12.Text = "⑫"
        '
        'lblFhyo5_2Kingaku12x2
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku12x2.Appearance = Appearance32
        Me.lblFhyo5_2Kingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku12x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku12x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku12x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku12x2.Location = New System.Drawing.Point(25, 307)
        Me.lblFhyo5_2Kingaku12x2.Name = "lblFhyo5_2Kingaku12x2"
        Me.lblFhyo5_2Kingaku12x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku12x2.TabIndex = 1787
        Me.lblFhyo5_2Kingaku12x2.Text = "（不動産業）"
        '
        'lblFhyo5_2Kingaku12x1
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku12x1.Appearance = Appearance33
        Me.lblFhyo5_2Kingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku12x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku12x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku12x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku12x1.Location = New System.Drawing.Point(25, 289)
        Me.lblFhyo5_2Kingaku12x1.Name = "lblFhyo5_2Kingaku12x1"
        Me.lblFhyo5_2Kingaku12x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku12x1.TabIndex = 1786
        Me.lblFhyo5_2Kingaku12x1.Text = "第六種事業"
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLeft_TopRight
        Me.JalnorexLine109.Location = New System.Drawing.Point(24, 288)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine109.TabIndex = 1785
        Me.JalnorexLine109.TabStop = False
        '
        'lblInput3Sub1KbnDUnit1
        '
        Me.lblInput3Sub1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnDUnit1.Location = New System.Drawing.Point(751, 45)
        Me.lblInput3Sub1KbnDUnit1.Name = "lblInput3Sub1KbnDUnit1"
        Me.lblInput3Sub1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnDUnit1.TabIndex = 1784
        Me.lblInput3Sub1KbnDUnit1.Text = "円"
        '
        'lblInput3Sub1KbnCUnit1
        '
        Me.lblInput3Sub1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnCUnit1.Location = New System.Drawing.Point(605, 45)
        Me.lblInput3Sub1KbnCUnit1.Name = "lblInput3Sub1KbnCUnit1"
        Me.lblInput3Sub1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnCUnit1.TabIndex = 1783
        Me.lblInput3Sub1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub1KbnBUnit1
        '
        Me.lblInput3Sub1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnBUnit1.Location = New System.Drawing.Point(457, 45)
        Me.lblInput3Sub1KbnBUnit1.Name = "lblInput3Sub1KbnBUnit1"
        Me.lblInput3Sub1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnBUnit1.TabIndex = 1782
        Me.lblInput3Sub1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub1KbnAUnit1
        '
        Me.lblInput3Sub1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnAUnit1.Location = New System.Drawing.Point(310, 45)
        Me.lblInput3Sub1KbnAUnit1.Name = "lblInput3Sub1KbnAUnit1"
        Me.lblInput3Sub1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub1KbnAUnit1.TabIndex = 1781
        Me.lblInput3Sub1KbnAUnit1.Text = "円"
        '
        'lblTani
        '
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(804, 70)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(16, 8)
        Me.lblTani.TabIndex = 564
        Me.lblTani.Text = "％"
        '
        'txtFhyo5_2Kingaku11C
        '
        Me.txtFhyo5_2Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11C.Location = New System.Drawing.Point(475, 255)
        Me.txtFhyo5_2Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11C.Name = "txtFhyo5_2Kingaku11C"
        Me.txtFhyo5_2Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku11C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11C.TabIndex = 51
        Me.txtFhyo5_2Kingaku11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku11C.Value = Nothing
        '
        'txtFhyo5_2Kingaku11B
        '
        Me.txtFhyo5_2Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11B.Location = New System.Drawing.Point(328, 255)
        Me.txtFhyo5_2Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11B.Name = "txtFhyo5_2Kingaku11B"
        Me.txtFhyo5_2Kingaku11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku11B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11B.TabIndex = 50
        Me.txtFhyo5_2Kingaku11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku11B.Value = Nothing
        '
        'txtFhyo5_2Kingaku11A
        '
        Me.txtFhyo5_2Kingaku11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11A.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku11A.Location = New System.Drawing.Point(181, 255)
        Me.txtFhyo5_2Kingaku11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11A.Name = "txtFhyo5_2Kingaku11A"
        Me.txtFhyo5_2Kingaku11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku11A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11A.TabIndex = 49
        Me.txtFhyo5_2Kingaku11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku11A.Value = Nothing
        '
        'txtFhyo5_2Kingaku10C
        '
        Me.txtFhyo5_2Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10C.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10C.Location = New System.Drawing.Point(475, 214)
        Me.txtFhyo5_2Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10C.Name = "txtFhyo5_2Kingaku10C"
        Me.txtFhyo5_2Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.DoCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10C.TabIndex = 46
        Me.txtFhyo5_2Kingaku10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku10C.Value = Nothing
        '
        'txtFhyo5_2Kingaku10B
        '
        Me.txtFhyo5_2Kingaku10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10B.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5_2Kingaku10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
