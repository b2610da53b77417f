Partial Public Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo2_2Kingaku19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku19B.Value = Nothing
        Me.txtFhyo2_2Kingaku18B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku18B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku18B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku18B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku18B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku18B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku18B.Location = New System.Drawing.Point(146, 748)
        Me.txtFhyo2_2Kingaku18B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku18B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku18B.Name = "txtFhyo2_2Kingaku18B"
        Me.txtFhyo2_2Kingaku18B.ReadOnly = True
        Me.txtFhyo2_2Kingaku18B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku18B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku18B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18B.TabIndex = 38
        Me.txtFhyo2_2Kingaku18B.TabStop = False
        Me.txtFhyo2_2Kingaku18B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku18B.Value = Nothing
        Me.txtFhyo2_2Kingaku17B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku17B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku17B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku17B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku17B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku17B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku17B.Location = New System.Drawing.Point(146, 707)
        Me.txtFhyo2_2Kingaku17B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku17B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku17B.Name = "txtFhyo2_2Kingaku17B"
        Me.txtFhyo2_2Kingaku17B.ReadOnly = True
        Me.txtFhyo2_2Kingaku17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku17B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku17B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17B.TabIndex = 34
        Me.txtFhyo2_2Kingaku17B.TabStop = False
        Me.txtFhyo2_2Kingaku17B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku17B.Value = Nothing
        Me.txtFhyo2_2Kingaku16B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku16B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku16B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku16B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku16B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku16B.Location = New System.Drawing.Point(146, 666)
        Me.txtFhyo2_2Kingaku16B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku16B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku16B.Name = "txtFhyo2_2Kingaku16B"
        Me.txtFhyo2_2Kingaku16B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku16B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku16B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16B.TabIndex = 30
        Me.txtFhyo2_2Kingaku16B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku16B.Value = Nothing
        Me.txtFhyo2_2Kingaku10B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku10B.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku10B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10B.Location = New System.Drawing.Point(146, 420)
        Me.txtFhyo2_2Kingaku10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku10B.Name = "txtFhyo2_2Kingaku10B"
        Me.txtFhyo2_2Kingaku10B.ReadOnly = True
        Me.txtFhyo2_2Kingaku10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku10B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10B.TabIndex = 12
        Me.txtFhyo2_2Kingaku10B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku10B.Value = Nothing
        Me.txtFhyo2_2Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9A.Location = New System.Drawing.Point(3, 379)
        Me.txtFhyo2_2Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku9A.Name = "txtFhyo2_2Kingaku9A"
        Me.txtFhyo2_2Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku9A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9A.TabIndex = 7
        Me.txtFhyo2_2Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku9A.Value = Nothing
        '
        'lblTotalX1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblTotalX1.Appearance = Appearance10
        Me.lblTotalX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalX1.JustifyPaddingLeft = 30
        Me.lblTotalX1.JustifyPaddingRight = 30
        Me.lblTotalX1.Location = New System.Drawing.Point(430, 2)
        Me.lblTotalX1.Name = "lblTotalX1"
        Me.lblTotalX1.Size = New System.Drawing.Size(142, 19)
        Me.lblTotalX1.TabIndex = 610
        Me.lblTotalX1.Text = "旧税率分小計 Ｘ"
        '
        'lblTotalX2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Top"
        Me.lblTotalX2.Appearance = Appearance11
        Me.lblTotalX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalX2.JustifyPaddingLeft = 30
        Me.lblTotalX2.JustifyPaddingRight = 30
        Me.lblTotalX2.Location = New System.Drawing.Point(430, 21)
        Me.lblTotalX2.Name = "lblTotalX2"
        Me.lblTotalX2.Size = New System.Drawing.Size(142, 19)
        Me.lblTotalX2.TabIndex = 681
        Me.lblTotalX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblZeiritsuC1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuC1.Appearance = Appearance12
        Me.lblZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC1.JustifyPaddingLeft = 30
        Me.lblZeiritsuC1.JustifyPaddingRight = 30
        Me.lblZeiritsuC1.Location = New System.Drawing.Point(287, 2)
        Me.lblZeiritsuC1.Name = "lblZeiritsuC1"
        Me.lblZeiritsuC1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuC1.TabIndex = 609
        Me.lblZeiritsuC1.Text = "税率6.3％適用分"
        '
        'lblZeiritsuC2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Top"
        Me.lblZeiritsuC2.Appearance = Appearance13
        Me.lblZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC2.JustifyPaddingLeft = 30
        Me.lblZeiritsuC2.JustifyPaddingRight = 30
        Me.lblZeiritsuC2.Location = New System.Drawing.Point(287, 21)
        Me.lblZeiritsuC2.Name = "lblZeiritsuC2"
        Me.lblZeiritsuC2.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuC2.TabIndex = 680
        Me.lblZeiritsuC2.Text = "Ｃ"
        '
        'lblZeiritsuB1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = Appearance14
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.JustifyPaddingLeft = 30
        Me.lblZeiritsuB1.JustifyPaddingRight = 30
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(144, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuB1.TabIndex = 608
        Me.lblZeiritsuB1.Text = "税率４％適用分"
        '
        'lblZeiritsuA1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = Appearance15
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.JustifyPaddingLeft = 30
        Me.lblZeiritsuA1.JustifyPaddingRight = 30
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(1, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuA1.TabIndex = 607
        Me.lblZeiritsuA1.Text = "税率３％適用分"
        '
        'txtFhyo2_2Kingaku27A
        '
        Me.txtFhyo2_2Kingaku27A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku27A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku27A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku27A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku27A.Location = New System.Drawing.Point(3, 1117)
        Me.txtFhyo2_2Kingaku27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku27A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku27A.Name = "txtFhyo2_2Kingaku27A"
        Me.txtFhyo2_2Kingaku27A.ReadOnly = True
        Me.txtFhyo2_2Kingaku27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku27A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku27A.TabIndex = 73
        Me.txtFhyo2_2Kingaku27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku27A.Value = Nothing
        '
        'txtFhyo2_2Kingaku26A
        '
        Me.txtFhyo2_2Kingaku26A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku26A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku26A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku26A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku26A.Location = New System.Drawing.Point(3, 1076)
        Me.txtFhyo2_2Kingaku26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku26A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku26A.Name = "txtFhyo2_2Kingaku26A"
        Me.txtFhyo2_2Kingaku26A.ReadOnly = True
        Me.txtFhyo2_2Kingaku26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku26A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku26A.TabIndex = 69
        Me.txtFhyo2_2Kingaku26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku26A.Value = Nothing
        '
        'txtFhyo2_2Kingaku28A
        '
        Me.txtFhyo2_2Kingaku28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku28A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku28A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku28A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku28A.Location = New System.Drawing.Point(3, 1158)
        Me.txtFhyo2_2Kingaku28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku28A.Name = "txtFhyo2_2Kingaku28A"
        Me.txtFhyo2_2Kingaku28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku28A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku28A.TabIndex = 77
        Me.txtFhyo2_2Kingaku28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku28A.Value = Nothing
        '
        'txtFhyo2_2Kingaku24A
        '
        Me.txtFhyo2_2Kingaku24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku24A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku24A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku24A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku24A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku24A.Location = New System.Drawing.Point(3, 994)
        Me.txtFhyo2_2Kingaku24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku24A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku24A.Name = "txtFhyo2_2Kingaku24A"
        Me.txtFhyo2_2Kingaku24A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku24A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku24A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24A.TabIndex = 61
        Me.txtFhyo2_2Kingaku24A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku24A.Value = Nothing
        '
        'txtFhyo2_2Kingaku23A
        '
        Me.txtFhyo2_2Kingaku23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku23A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku23A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku23A.Location = New System.Drawing.Point(3, 953)
        Me.txtFhyo2_2Kingaku23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku23A.Name = "txtFhyo2_2Kingaku23A"
        Me.txtFhyo2_2Kingaku23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku23A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku23A.TabIndex = 57
        Me.txtFhyo2_2Kingaku23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku23A.Value = Nothing
        '
        'txtFhyo2_2Kingaku20A
        '
        Me.txtFhyo2_2Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku20A.Location = New System.Drawing.Point(3, 830)
        Me.txtFhyo2_2Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku20A.Name = "txtFhyo2_2Kingaku20A"
        Me.txtFhyo2_2Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku20A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20A.TabIndex = 45
        Me.txtFhyo2_2Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku20A.Value = Nothing
        '
        'txtFhyo2_2Kingaku19A
        '
        Me.txtFhyo2_2Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku19A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku19A.Location = New System.Drawing.Point(3, 789)
        Me.txtFhyo2_2Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku19A.Name = "txtFhyo2_2Kingaku19A"
        Me.txtFhyo2_2Kingaku19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku19A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19A.TabIndex = 41
        Me.txtFhyo2_2Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku19A.Value = Nothing
        '
        'txtFhyo2_2Kingaku16A
        '
        Me.txtFhyo2_2Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtFhyo2_2Kingaku16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
