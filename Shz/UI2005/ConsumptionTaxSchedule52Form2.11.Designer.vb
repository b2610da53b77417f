Partial Public Class frmShz8PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を 
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku14A
        '
        Me.txtFhyo5_2Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku14A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14A.TabIndex = 62
        Me.txtFhyo5_2Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14A.Value = Nothing
        '
        'lblInput3Sub2KbnAUnit1
        '
        Me.lblInput3Sub2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnAUnit1.Location = New System.Drawing.Point(324, 45)
        Me.lblInput3Sub2KbnAUnit1.Name = "lblInput3Sub2KbnAUnit1"
        Me.lblInput3Sub2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnAUnit1.TabIndex = 1788
        Me.lblInput3Sub2KbnAUnit1.Text = "円"
        '
        'lblInput3Sub2KbnBUnit1
        '
        Me.lblInput3Sub2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnBUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput3Sub2KbnBUnit1.Name = "lblInput3Sub2KbnBUnit1"
        Me.lblInput3Sub2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnBUnit1.TabIndex = 1787
        Me.lblInput3Sub2KbnBUnit1.Text = "円"
        '
        'lblInput3Sub2KbnCUnit1
        '
        Me.lblInput3Sub2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnCUnit1.Location = New System.Drawing.Point(646, 45)
        Me.lblInput3Sub2KbnCUnit1.Name = "lblInput3Sub2KbnCUnit1"
        Me.lblInput3Sub2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnCUnit1.TabIndex = 1786
        Me.lblInput3Sub2KbnCUnit1.Text = "円"
        '
        'lblInput3Sub2KbnDUnit1
        '
        Me.lblInput3Sub2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnDUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput3Sub2KbnDUnit1.Name = "lblInput3Sub2KbnDUnit1"
        Me.lblInput3Sub2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub2KbnDUnit1.TabIndex = 1785
        Me.lblInput3Sub2KbnDUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku13C
        '
        Me.txtFhyo5_2Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13C.Location = New System.Drawing.Point(503, 91)
        Me.txtFhyo5_2Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13C.Name = "txtFhyo5_2Kingaku13C"
        Me.txtFhyo5_2Kingaku13C.ReadOnly = True
        Me.txtFhyo5_2Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13C.TabIndex = 60
        Me.txtFhyo5_2Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13C.Value = Nothing
        '
        'txtFhyo5_2Kingaku13B
        '
        Me.txtFhyo5_2Kingaku13B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13B.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13B.Location = New System.Drawing.Point(342, 91)
        Me.txtFhyo5_2Kingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13B.Name = "txtFhyo5_2Kingaku13B"
        Me.txtFhyo5_2Kingaku13B.ReadOnly = True
        Me.txtFhyo5_2Kingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku13B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13B.TabIndex = 59
        Me.txtFhyo5_2Kingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13B.Value = Nothing
        '
        'txtFhyo5_2Kingaku13A
        '
        Me.txtFhyo5_2Kingaku13A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13A.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13A.Location = New System.Drawing.Point(181, 91)
        Me.txtFhyo5_2Kingaku13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13A.Name = "txtFhyo5_2Kingaku13A"
        Me.txtFhyo5_2Kingaku13A.ReadOnly = True
        Me.txtFhyo5_2Kingaku13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku13A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13A.TabIndex = 58
        Me.txtFhyo5_2Kingaku13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13A.Value = Nothing
        '
        'txtFhyo5_2Kingaku12A
        '
        Me.txtFhyo5_2Kingaku12A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12A.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku12A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12A.Location = New System.Drawing.Point(181, 57)
        Me.txtFhyo5_2Kingaku12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12A.Name = "txtFhyo5_2Kingaku12A"
        Me.txtFhyo5_2Kingaku12A.ReadOnly = True
        Me.txtFhyo5_2Kingaku12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku12A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12A.TabIndex = 54
        Me.txtFhyo5_2Kingaku12A.TabStop = False
        Me.txtFhyo5_2Kingaku12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku12A.Value = Nothing
        '
        'lblFhyo5_2Kingaku17x1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku17x1.Appearance = Appearance9
        Me.lblFhyo5_2Kingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku17x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku17x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku17x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku17x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_2Kingaku17x1.Name = "lblFhyo5_2Kingaku17x1"
        Me.lblFhyo5_2Kingaku17x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku17x1.TabIndex = 43
        Me.lblFhyo5_2Kingaku17x1.Text = "第五種事業"
        '
        'lblFhyo5_2Kingaku17x2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku17x2.Appearance = Appearance10
        Me.lblFhyo5_2Kingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku17x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku17x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku17x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku17x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_2Kingaku17x2.Name = "lblFhyo5_2Kingaku17x2"
        Me.lblFhyo5_2Kingaku17x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku17x2.TabIndex = 44
        Me.lblFhyo5_2Kingaku17x2.Text = "（サービス業等）"
        '
        'lblKomokuBango17
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKomokuBango17.Appearance = Appearance11
        Me.lblKomokuBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango17.Location = New System.Drawing.Point(158, 248)
        Me.lblKomokuBango17.Name = "lblKomokuBango17"
        Me.lblKomokuBango17.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango17.TabIndex = 45
        Me.lblKomokuBango17.Text = "⑰"
        '
        'lblFhyo5_2Kingaku16x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku16x1.Appearance = Appearance12
        Me.lblFhyo5_2Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku16x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku16x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_2Kingaku16x1.Name = "lblFhyo5_2Kingaku16x1"
        Me.lblFhyo5_2Kingaku16x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku16x1.TabIndex = 36
        Me.lblFhyo5_2Kingaku16x1.Text = "第四種事業"
        '
        'lblFhyo5_2Kingaku16x2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku16x2.Appearance = Appearance13
        Me.lblFhyo5_2Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku16x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku16x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku16x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku16x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_2Kingaku16x2.Name = "lblFhyo5_2Kingaku16x2"
        Me.lblFhyo5_2Kingaku16x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku16x2.TabIndex = 37
        Me.lblFhyo5_2Kingaku16x2.Text = "（その他）"
        '
        'lblKomokuBango16
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKomokuBango16.Appearance = Appearance14
        Me.lblKomokuBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango16.Location = New System.Drawing.Point(158, 207)
        Me.lblKomokuBango16.Name = "lblKomokuBango16"
        Me.lblKomokuBango16.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango16.TabIndex = 38
        Me.lblKomokuBango16.Text = "⑯"
        '
        'txtFhyo5_2Kingaku17D
        '
        Me.txtFhyo5_2Kingaku17D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku17D.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku17D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku17D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku17D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku17D.Location = New System.Drawing.Point(664, 255)
        Me.txtFhyo5_2Kingaku17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku17D.Name = "txtFhyo5_2Kingaku17D"
        Me.txtFhyo5_2Kingaku17D.ReadOnly = True
        Me.txtFhyo5_2Kingaku17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku17D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku17D.TabIndex = 77
        Me.txtFhyo5_2Kingaku17D.TabStop = False
        Me.txtFhyo5_2Kingaku17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku17D.Value = Nothing
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine42.Location = New System.Drawing.Point(24, 247)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine42.TabIndex = 100
        Me.JalnorexLine42.TabStop = False
        '
        'txtFhyo5_2Kingaku16D
        '
        Me.txtFhyo5_2Kingaku16D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku16D.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku16D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku16D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku16D.Location = New System.Drawing.Point(664, 214)
        Me.txtFhyo5_2Kingaku16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku16D.Name = "txtFhyo5_2Kingaku16D"
        Me.txtFhyo5_2Kingaku16D.ReadOnly = True
        Me.txtFhyo5_2Kingaku16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku16D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku16D.TabIndex = 73
        Me.txtFhyo5_2Kingaku16D.TabStop = False
        Me.txtFhyo5_2Kingaku16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku16D.Value = Nothing
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine43.Location = New System.Drawing.Point(25, 206)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine43.TabIndex = 96
        Me.JalnorexLine43.TabStop = False
        '
        'lblFhyo5_2Kingaku15x1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku15x1.Appearance = Appearance1
        Me.lblFhyo5_2Kingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku15x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku15x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku15x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku15x1.Location = New System.Drawing.Point(25, 168)
        Me.lblFhyo5_2Kingaku15x1.Name = "lblFhyo5_2Kingaku15x1"
        Me.lblFhyo5_2Kingaku15x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku15x1.TabIndex = 29
        Me.lblFhyo5_2Kingaku15x1.Text = "第三種事業"
        '
        'lblFhyo5_2Kingaku15x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku15x2.Appearance = Appearance2
        Me.lblFhyo5_2Kingaku15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku15x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku15x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku15x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku15x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku15x2.Location = New System.Drawing.Point(25, 186)
        Me.lblFhyo5_2Kingaku15x2.Name = "lblFhyo5_2Kingaku15x2"
        Me.lblFhyo5_2Kingaku15x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku15x2.TabIndex = 30
        Me.lblFhyo5_2Kingaku15x2.Text = "（製造業等）"
        '
        'txtFhyo5_2Kingaku15D
        '
        Me.txtFhyo5_2Kingaku15D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku15D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku15D.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku15D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku15D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku15D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku15D.Location = New System.Drawing.Point(664, 173)
        Me.txtFhyo5_2Kingaku15D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku15D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku15D.Name = "txtFhyo5_2Kingaku15D"
        Me.txtFhyo5_2Kingaku15D.ReadOnly = True
        Me.txtFhyo5_2Kingaku15D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku15D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15D.TabIndex = 69
        Me.txtFhyo5_2Kingaku15D.TabStop = False
        Me.txtFhyo5_2Kingaku15D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15D.Value = Nothing
        '
        'txtFhyo5_2Kingaku14D
        '
        Me.txtFhyo5_2Kingaku14D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14D.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku14D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14D.Location = New System.Drawing.Point(664, 132)
        Me.txtFhyo5_2Kingaku14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14D.Name = "txtFhyo5_2Kingaku14D"
        Me.txtFhyo5_2Kingaku14D.ReadOnly = True
        Me.txtFhyo5_2Kingaku14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku14D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14D.TabIndex = 65
        Me.txtFhyo5_2Kingaku14D.TabStop = False
        Me.txtFhyo5_2Kingaku14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14D.Value = Nothing
        '
        'txtFhyo5_2Kingaku13D
        '
        Me.txtFhyo5_2Kingaku13D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13D.ClearAction = GrapeCity.Win.Input.ClearAction.Initial
        Me.txtFhyo5_2Kingaku13D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13D.Location = New System.Drawing.Point(664, 91)
        Me.txtFhyo5_2Kingaku13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13D.Name = "txtFhyo5_2Kingaku13D"
        Me.txtFhyo5_2Kingaku13D.ReadOnly = True
        Me.txtFhyo5_2Kingaku13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NumberCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku13D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13D.TabIndex = 61
        Me.txtFhyo5_2Kingaku13D.TabStop = False
        Me.txtFhyo5_2Kingaku13D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13D.Value = Nothing
        '
        'txtFhyo5_2Kingaku12D
        '
        Me.txtFhyo5_2Kingaku12D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12D.ClearAction = GrapeCity.Win.Input.ClearAction.Initial

    End Sub

End Class
