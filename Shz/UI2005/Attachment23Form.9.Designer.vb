Partial Class frmShzVR030Fuhyo23
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10() 

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR030Fuhyo23))
        '
        'txtFhyo2_3Kingaku14A
        '
        Me.txtFhyo2_3Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku14A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku14A.TabIndex = 30
        Me.txtFhyo2_3Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_3Kingaku14A.Value = Nothing
        '
        'txtFhyo2_3Kingaku13A
        '
        Me.txtFhyo2_3Kingaku13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku13A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_3Kingaku13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku13A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_3Kingaku13A.Location = New System.Drawing.Point(8, 543)
        Me.txtFhyo2_3Kingaku13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku13A.Name = "txtFhyo2_3Kingaku13A"
        Me.txtFhyo2_3Kingaku13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku13A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku13A.TabIndex = 26
        Me.txtFhyo2_3Kingaku13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_3Kingaku13A.Value = Nothing
        '
        'txtFhyo2_3Kingaku10A
        '
        Me.txtFhyo2_3Kingaku10A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_3Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_3Kingaku10A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_3Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_3Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_3Kingaku10A.Location = New System.Drawing.Point(8, 420)
        Me.txtFhyo2_3Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_3Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_3Kingaku10A.Name = "txtFhyo2_3Kingaku10A"
        Me.txtFhyo2_3Kingaku10A.ReadOnly = True
        Me.txtFhyo2_3Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_3Kingaku10A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_3Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_3Kingaku10A.TabIndex = 16
        Me.txtFhyo2_3Kingaku10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_3Kingaku10A.Value = Nothing
        '
        'lblTotalC1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblTotalC1.Appearance = Appearance1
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
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblTotalC2.Appearance = Appearance3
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
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = Appearance4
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
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Top"
        Me.lblZeiritsuB2.Appearance = Appearance5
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
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = Appearance6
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
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTop_RightTop_LeftBottom_RightBottom
        Me.JalnorexLine31.Location = New System.Drawing.Point(153, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine31.TabIndex = 891
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTop_RightTop_LeftBottom_RightBottom
        Me.JalnorexLine32.Location = New System.Drawing.Point(306, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine32.TabIndex = 892
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine119.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine119.Location = New System.Drawing.Point(1, 83)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine119.TabIndex = 682
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine126.Location = New System.Drawing.Point(155, 83)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine126.TabIndex = 689
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine121.Location = New System.Drawing.Point(2, 165)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine121.TabIndex = 684
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine128.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine128.Location = New System.Drawing.Point(155, 165)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine128.TabIndex = 691
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine120.Location = New System.Drawing.Point(2, 124)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine120.TabIndex = 683
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine127.Location = New System.Drawing.Point(155, 124)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine127.TabIndex = 690
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine123.Location = New System.Drawing.Point(1, 247)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine123.TabIndex = 686
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine122.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine122.TabIndex = 685
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine129.Location = New System.Drawing.Point(155, 206)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine129.TabIndex = 692
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine130.Location = New System.Drawing.Point(155, 247)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine130.TabIndex = 693
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine124.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine124.TabIndex = 687
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine125.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine125.TabIndex = 688
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine132.Location = New System.Drawing.Point(155, 329)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine132.TabIndex = 695
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine131.Location = New System.Drawing.Point(155, 288)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine131.TabIndex = 694
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine72.Location = New System.Drawing.Point(0, 452)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine72.TabIndex = 901
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.CrossAll
        Me.JalnorexLine73.Location = New System.Drawing.Point(0, 493)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(152, 41)
        Me.JalnorexLine73.TabIndex = 902
        Me.JalnorexLine73.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = False
        '
        'frmShzVR030Fuhyo23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzVR030Fuhyo23"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlKingaku.ResumeLayout(False)
        CType(Me.txtFhyo2_3Kingaku23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku26C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku24C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku22C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku18C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku17B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku16B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_3Kingaku10A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
