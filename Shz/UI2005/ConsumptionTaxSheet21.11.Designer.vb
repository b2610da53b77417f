Partial Public Class frmShz10PerFuhyo21
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerFuhyo21))
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine120.TabIndex = 683
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine127.Location = New System.Drawing.Point(145, 124)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine127.TabIndex = 690
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine134.Location = New System.Drawing.Point(288, 124)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine134.TabIndex = 716
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine135.Location = New System.Drawing.Point(288, 165)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine135.TabIndex = 717
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine123.Location = New System.Drawing.Point(1, 247)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(141, 41)
        Me.JalnorexLine123.TabIndex = 686
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine122.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(141, 41)
        Me.JalnorexLine122.TabIndex = 685
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine129.Location = New System.Drawing.Point(145, 206)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine129.TabIndex = 692
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine137.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine137.Location = New System.Drawing.Point(288, 247)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine137.TabIndex = 719
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine130.Location = New System.Drawing.Point(145, 247)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine130.TabIndex = 693
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine124.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(140, 41)
        Me.JalnorexLine124.TabIndex = 687
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine125.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(140, 41)
        Me.JalnorexLine125.TabIndex = 688
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine132.Location = New System.Drawing.Point(145, 329)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine132.TabIndex = 695
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine131.Location = New System.Drawing.Point(145, 288)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine131.TabIndex = 694
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine138.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine138.Location = New System.Drawing.Point(287, 288)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine138.TabIndex = 720
        Me.JalnorexLine138.TabStop = False
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine139.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine139.Location = New System.Drawing.Point(287, 329)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine139.TabIndex = 721
        Me.JalnorexLine139.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine72.Location = New System.Drawing.Point(144, 452)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine72.TabIndex = 901
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HaveRight
        Me.JalnorexLine73.Location = New System.Drawing.Point(144, 493)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(142, 41)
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
        'txtFhyo2_1Kingaku1D
        '
        Me.txtFhyo2_1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo2_1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku1D.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_1Kingaku1D.Location = New System.Drawing.Point(146, 57)
        Me.txtFhyo2_1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku1D.Name = "txtFhyo2_1Kingaku1D"
        Me.txtFhyo2_1Kingaku1D.ReadOnly = True
        Me.txtFhyo2_1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku1D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1D.TabIndex = 1
        Me.txtFhyo2_1Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku1D.Value = Nothing
        '
        'txtFhyo2_1Kingaku1E
        '
        Me.txtFhyo2_1Kingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku1E.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo2_1Kingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku1E.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_1Kingaku1E.Location = New System.Drawing.Point(289, 57)
        Me.txtFhyo2_1Kingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku1E.Name = "txtFhyo2_1Kingaku1E"
        Me.txtFhyo2_1Kingaku1E.ReadOnly = True
        Me.txtFhyo2_1Kingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku1E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1E.TabIndex = 2
        Me.txtFhyo2_1Kingaku1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku1E.Value = Nothing
        '
        'txtFhyo2_1Kingaku9D
        '
        Me.txtFhyo2_1Kingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo2_1Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku9D.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_1Kingaku9D.Location = New System.Drawing.Point(146, 379)
        Me.txtFhyo2_1Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku9D.Name = "txtFhyo2_1Kingaku9D"
        Me.txtFhyo2_1Kingaku9D.ReadOnly = True
        Me.txtFhyo2_1Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku9D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9D.TabIndex = 12
        Me.txtFhyo2_1Kingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku9D.Value = Nothing
        '
        'txtFhyo2_1Kingaku9E
        '
        Me.txtFhyo2_1Kingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo2_1Kingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku9E.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo2_1Kingaku9E.Location = New System.Drawing.Point(289, 379)
        Me.txtFhyo2_1Kingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku9E.Name = "txtFhyo2_1Kingaku9E"
        Me.txtFhyo2_1Kingaku9E.ReadOnly = True
        Me.txtFhyo2_1Kingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_1Kingaku9E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9E.TabIndex = 13
        Me.txtFhyo2_1Kingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku9E.Value = Nothing
        '
        'frmShz10PerFuhyo21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerFuhyo21"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlKingaku.ResumeLayout(False)
        CType(Me.txtFhyo2_1Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku25X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku24X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku23X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku22X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku21X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku18X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku17X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku10X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku12F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku11F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku25F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku24F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku23F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku22F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku21F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku20F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku19F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku18F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku17F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku16F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku15F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku14F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku13F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku6F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku25E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku24E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku23E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku22E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku21E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku20E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku19E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku18E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku17E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku16E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku15E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku10E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku25D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku24D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku23D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku22D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku21D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku20D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku19D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku18D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku17D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku20X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku19X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku16X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_1Kingaku9E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
