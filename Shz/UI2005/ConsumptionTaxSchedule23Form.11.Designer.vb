Partial Class frmShzVR051Fuhyo23
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051Fuhyo23))
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo2_3Kingaku15A
        '
        Me.txtFhyo2_3Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku15A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku15A.TabIndex = 28
        Me.txtFhyo2_3Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_3Kingaku15A.Value = Nothing
        '
        'txtFhyo2_3Kingaku12A
        '
        Me.txtFhyo2_3Kingaku12A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku12A.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo2_3Kingaku12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku12A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku12A.Location = New System.Drawing.Point(8, 502)
        Me.txtFhyo2_3Kingaku12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku12A.Name = "txtFhyo2_3Kingaku12A"
        Me.txtFhyo2_3Kingaku12A.ReadOnly = True
        Me.txtFhyo2_3Kingaku12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku12A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku12A.TabIndex = 21
        Me.txtFhyo2_3Kingaku12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_3Kingaku12A.Value = Nothing
        '
        'txtFhyo2_3Kingaku10A
        '
        Me.txtFhyo2_3Kingaku10A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku10A.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo2_3Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10A.Location = New System.Drawing.Point(8, 420)
        Me.txtFhyo2_3Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku10A.Name = "txtFhyo2_3Kingaku10A"
        Me.txtFhyo2_3Kingaku10A.ReadOnly = True
        Me.txtFhyo2_3Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3Kingaku10A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10A.TabIndex = 15
        Me.txtFhyo2_3Kingaku10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_3Kingaku10A.Value = Nothing
        '
        'lblTotalC1
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Bottom"
        Me.lblTotalC1.Appearance = appearance11
        Me.lblTotalC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalC1.JustifyPaddingLeft = 30
        Me.lblTotalC1.JustifyPaddingRight = 30
        Me.lblTotalC1.Location = New System.Drawing.Point(307, 2)
        Me.lblTotalC1.Name = "lblTotalC1"
        Me.lblTotalC1.Size = New System.Drawing.Size(152, 19)
        Me.lblTotalC1.TabIndex = 610
        Me.lblTotalC1.Text = "合計 Ｃ"
        '
        'lblTotalC2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Top"
        Me.lblTotalC2.Appearance = appearance12
        Me.lblTotalC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalC2.JustifyPaddingLeft = 30
        Me.lblTotalC2.JustifyPaddingRight = 30
        Me.lblTotalC2.Location = New System.Drawing.Point(307, 21)
        Me.lblTotalC2.Name = "lblTotalC2"
        Me.lblTotalC2.Size = New System.Drawing.Size(152, 19)
        Me.lblTotalC2.TabIndex = 681
        Me.lblTotalC2.Text = "（Ａ＋Ｂ）"
        '
        'lblZeiritsuB1
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = appearance13
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.JustifyPaddingLeft = 30
        Me.lblZeiritsuB1.JustifyPaddingRight = 30
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(154, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(152, 19)
        Me.lblZeiritsuB1.TabIndex = 609
        Me.lblZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblZeiritsuB2
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Top"
        Me.lblZeiritsuB2.Appearance = appearance14
        Me.lblZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB2.JustifyPaddingLeft = 30
        Me.lblZeiritsuB2.JustifyPaddingRight = 30
        Me.lblZeiritsuB2.Location = New System.Drawing.Point(154, 21)
        Me.lblZeiritsuB2.Name = "lblZeiritsuB2"
        Me.lblZeiritsuB2.Size = New System.Drawing.Size(152, 19)
        Me.lblZeiritsuB2.TabIndex = 680
        Me.lblZeiritsuB2.Text = "Ｂ"
        '
        'lblZeiritsuA1
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = appearance15
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.JustifyPaddingLeft = 30
        Me.lblZeiritsuA1.JustifyPaddingRight = 30
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(1, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(152, 19)
        Me.lblZeiritsuA1.TabIndex = 608
        Me.lblZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine31.Location = New System.Drawing.Point(153, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine31.TabIndex = 891
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine32.Location = New System.Drawing.Point(306, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine32.TabIndex = 892
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine119.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine119.Location = New System.Drawing.Point(1, 83)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine119.TabIndex = 682
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine126.Location = New System.Drawing.Point(155, 83)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine126.TabIndex = 689
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine121.Location = New System.Drawing.Point(2, 165)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine121.TabIndex = 684
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine128.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine128.Location = New System.Drawing.Point(155, 165)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine128.TabIndex = 691
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine120.Location = New System.Drawing.Point(2, 124)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine120.TabIndex = 683
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine127.Location = New System.Drawing.Point(155, 124)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine127.TabIndex = 690
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine123.Location = New System.Drawing.Point(1, 247)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine123.TabIndex = 686
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine122.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine122.TabIndex = 685
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine129.Location = New System.Drawing.Point(155, 206)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine129.TabIndex = 692
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine130.Location = New System.Drawing.Point(155, 247)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine130.TabIndex = 693
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine124.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine124.TabIndex = 687
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine125.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine125.TabIndex = 688
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine132.Location = New System.Drawing.Point(155, 329)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine132.TabIndex = 695
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine131.Location = New System.Drawing.Point(155, 288)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine131.TabIndex = 694
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine72.Location = New System.Drawing.Point(0, 534)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine72.TabIndex = 901
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H_Under
        Me.JalnorexLine73.Location = New System.Drawing.Point(0, 575)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine73.TabIndex = 902
        Me.JalnorexLine73.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        '
        'lblFhyo2_3MenzeiUriage2
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3MenzeiUriage2.Appearance = appearance8
        Me.lblFhyo2_3MenzeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3MenzeiUriage2.Location = New System.Drawing.Point(478, 16)
        Me.lblFhyo2_3MenzeiUriage2.Name = "lblFhyo2_3MenzeiUriage2"
        Me.lblFhyo2_3MenzeiUriage2.Size = New System.Drawing.Size(352, 34)
        Me.lblFhyo2_3MenzeiUriage2.TabIndex = 864
        Me.lblFhyo2_3MenzeiUriage2.Text = "課税売上高が５億円以下かの判定に使用しますので、５億円を超えそうな場合のみ入力が必要です。"
        '
        'lblFhyo2_3MenzeiUriage1
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3MenzeiUriage1.Appearance = appearance9
        Me.lblFhyo2_3MenzeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3MenzeiUriage1.Location = New System.Drawing.Point(467, 5)
        Me.lblFhyo2_3MenzeiUriage1.Name = "lblFhyo2_3MenzeiUriage1"
        Me.lblFhyo2_3MenzeiUriage1.Size = New System.Drawing.Size(370, 16)
        Me.lblFhyo2_3MenzeiUriage1.TabIndex = 863
        Me.lblFhyo2_3MenzeiUriage1.Text = "※免税期間中の課税売上高を入力してください。"
        '
        'txtFhyo2_3MenzeiUriage
        '
        Me.txtFhyo2_3MenzeiUriage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3MenzeiUriage.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo2_3MenzeiUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3MenzeiUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3MenzeiUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3MenzeiUriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3MenzeiUriage.Location = New System.Drawing.Point(689, 41)
        Me.txtFhyo2_3MenzeiUriage.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3MenzeiUriage.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3MenzeiUriage.Name = "txtFhyo2_3MenzeiUriage"
        Me.txtFhyo2_3MenzeiUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_3MenzeiUriage.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3MenzeiUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3MenzeiUriage.TabIndex = 0
        Me.txtFhyo2_3MenzeiUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_3MenzeiUriage.Value = Nothing
        '
        'lblFhyo2_3MenzeiUriage3
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3MenzeiUriage3.Appearance = appearance10
        Me.lblFhyo2_3MenzeiUriage3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3MenzeiUriage3.Location = New System.Drawing.Point(535, 49)
        Me.lblFhyo2_3MenzeiUriage3.Name = "lblFhyo2_3MenzeiUriage3"
        Me.lblFhyo2_3MenzeiUriage3.Size = New System.Drawing.Size(152, 16)
        Me.lblFhyo2_3MenzeiUriage3.TabIndex = 864
        Me.lblFhyo2_3MenzeiUriage3.Text = "免税期間の課税売上高："
        '
        'txtFhyo2_3Kingaku11B
        '
        Me.txtFhyo2_3Kingaku11B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku11B.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtFhyo2_3Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Top, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku11B.Location = New System.Drawing.Point(161, 461)
        Me.txtFhyo2_3Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku11B.Name = "txtFhyo2_3Kingaku11B"
        Me.txtFhyo2_3Kingaku11B.ReadOnly = True
    End Sub

End Class
