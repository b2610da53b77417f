Partial Class frmShzVR051Fuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051Fuhyo21))
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo2_1Kingaku17X
        '
        Me.txtFhyo2_1Kingaku17X.ReadOnly = True
        Me.txtFhyo2_1Kingaku17X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku17X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku17X.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku17X.TabIndex = 42
        Me.txtFhyo2_1Kingaku17X.TabStop = false
        Me.txtFhyo2_1Kingaku17X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku17X.Value = Nothing
        '
        'txtFhyo2_1Kingaku18X
        '
        Me.txtFhyo2_1Kingaku18X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtFhyo2_1Kingaku18X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku18X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_1Kingaku18X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku18X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku18X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtFhyo2_1Kingaku18X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku18X.Location = New System.Drawing.Point(3, 748)
        Me.txtFhyo2_1Kingaku18X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku18X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku18X.Name = "txtFhyo2_1Kingaku18X"
        Me.txtFhyo2_1Kingaku18X.ReadOnly = True
        Me.txtFhyo2_1Kingaku18X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku18X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku18X.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku18X.TabIndex = 46
        Me.txtFhyo2_1Kingaku18X.TabStop = false
        Me.txtFhyo2_1Kingaku18X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku18X.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cgVertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(143, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine31.TabIndex = 891
        Me.JalnorexLine31.TabStop = false
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cgVertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(286, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine32.TabIndex = 892
        Me.JalnorexLine32.TabStop = false
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.cgVertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(429, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine33.TabIndex = 893
        Me.JalnorexLine33.TabStop = false
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine119.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine119.Location = New System.Drawing.Point(1, 83)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine119.TabIndex = 682
        Me.JalnorexLine119.TabStop = false
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine126.Location = New System.Drawing.Point(145, 83)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine126.TabIndex = 689
        Me.JalnorexLine126.TabStop = false
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine133.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine133.Location = New System.Drawing.Point(288, 83)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine133.TabIndex = 715
        Me.JalnorexLine133.TabStop = false
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine121.Location = New System.Drawing.Point(2, 165)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine121.TabIndex = 684
        Me.JalnorexLine121.TabStop = false
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine128.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine128.Location = New System.Drawing.Point(145, 165)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine128.TabIndex = 691
        Me.JalnorexLine128.TabStop = false
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine136.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine136.Location = New System.Drawing.Point(288, 206)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(141, 41)
        Me.JalnorexLine136.TabIndex = 718
        Me.JalnorexLine136.TabStop = false
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine120.Location = New System.Drawing.Point(2, 124)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine120.TabIndex = 683
        Me.JalnorexLine120.TabStop = false
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine127.Location = New System.Drawing.Point(145, 124)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine127.TabIndex = 690
        Me.JalnorexLine127.TabStop = false
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine134.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine134.Location = New System.Drawing.Point(288, 124)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine134.TabIndex = 716
        Me.JalnorexLine134.TabStop = false
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine135.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine135.Location = New System.Drawing.Point(288, 165)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine135.TabIndex = 717
        Me.JalnorexLine135.TabStop = false
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine123.Location = New System.Drawing.Point(1, 247)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(141, 41)
        Me.JalnorexLine123.TabIndex = 686
        Me.JalnorexLine123.TabStop = false
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine122.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(141, 41)
        Me.JalnorexLine122.TabIndex = 685
        Me.JalnorexLine122.TabStop = false
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine129.Location = New System.Drawing.Point(145, 206)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine129.TabIndex = 692
        Me.JalnorexLine129.TabStop = false
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine137.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine137.Location = New System.Drawing.Point(288, 247)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine137.TabIndex = 719
        Me.JalnorexLine137.TabStop = false
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine130.Location = New System.Drawing.Point(145, 247)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine130.TabIndex = 693
        Me.JalnorexLine130.TabStop = false
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine124.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(140, 41)
        Me.JalnorexLine124.TabIndex = 687
        Me.JalnorexLine124.TabStop = false
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine125.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(140, 41)
        Me.JalnorexLine125.TabIndex = 688
        Me.JalnorexLine125.TabStop = false
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine132.Location = New System.Drawing.Point(145, 329)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine132.TabIndex = 695
        Me.JalnorexLine132.TabStop = false
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine131.Location = New System.Drawing.Point(145, 288)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine131.TabIndex = 694
        Me.JalnorexLine131.TabStop = false
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine138.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine138.Location = New System.Drawing.Point(287, 288)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine138.TabIndex = 720
        Me.JalnorexLine138.TabStop = false
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine139.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine139.Location = New System.Drawing.Point(287, 329)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine139.TabIndex = 721
        Me.JalnorexLine139.TabStop = false
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine72.Location = New System.Drawing.Point(144, 534)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine72.TabIndex = 901
        Me.JalnorexLine72.TabStop = false
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.pnlBottom
        Me.JalnorexLine73.Location = New System.Drawing.Point(144, 575)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine73.TabIndex = 902
        Me.JalnorexLine73.TabStop = false
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(233,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"),System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 861
        Me.uclFixGuide.TabStop = false
        '
        'lblFhyo2_1MenzeiUriage1
        '
        Appearance194.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1MenzeiUriage1.Appearance = Appearance194
        Me.lblFhyo2_1MenzeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFhyo2_1MenzeiUriage1.Location = New System.Drawing.Point(467, 5)
        Me.lblFhyo2_1MenzeiUriage1.Name = "lblFhyo2_1MenzeiUriage1"
        Me.lblFhyo2_1MenzeiUriage1.Size = New System.Drawing.Size(370, 16)
        Me.lblFhyo2_1MenzeiUriage1.TabIndex = 539
        Me.lblFhyo2_1MenzeiUriage1.Text = "※免税期間中の課税売上高を入力してください。"
        '
        'lblFhyo2_1MenzeiUriage2
        '
        Appearance195.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1MenzeiUriage2.Appearance = Appearance195
        Me.lblFhyo2_1MenzeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFhyo2_1MenzeiUriage2.Location = New System.Drawing.Point(478, 16)
        Me.lblFhyo2_1MenzeiUriage2.Name = "lblFhyo2_1MenzeiUriage2"
        Me.lblFhyo2_1MenzeiUriage2.Size = New System.Drawing.Size(355, 34)
        Me.lblFhyo2_1MenzeiUriage2.TabIndex = 539
        Me.lblFhyo2_1MenzeiUriage2.Text = "課税売上高が５億円以下かの判定に使用しますので、５億円を超えそうな場合のみ入力"& _ 
            "が必要です。"
        '
        'txtFhyo2_1MenzeiUriage
        '
        Me.txtFhyo2_1MenzeiUriage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1MenzeiUriage.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_1MenzeiUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1MenzeiUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1MenzeiUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtFhyo2_1MenzeiUriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1MenzeiUriage.Location = New System.Drawing.Point(689, 41)
        Me.txtFhyo2_1MenzeiUriage.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1MenzeiUriage.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1MenzeiUriage.Name = "txtFhyo2_1MenzeiUriage"
        Me.txtFhyo2_1MenzeiUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1MenzeiUriage.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1MenzeiUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1MenzeiUriage.TabIndex = 0
        Me.txtFhyo2_1MenzeiUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1MenzeiUriage.Value = Nothing
        '
        'lblFhyo2_1MenzeiUriage3
        '
        Appearance196.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1MenzeiUriage3.Appearance = Appearance196
        Me.lblFhyo2_1MenzeiUriage3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFhyo2_1MenzeiUriage3.Location = New System.Drawing.Point(535, 49)
        Me.lblFhyo2_1MenzeiUriage3.Name = "lblFhyo2_1MenzeiUriage3"
        Me.lblFhyo2_1MenzeiUriage3.Size = New System.Drawing.Size(152, 16)
        Me.lblFhyo2_1MenzeiUriage3.TabIndex = 865
        Me.lblFhyo2_1MenzeiUriage3.Text = "免税期間の課税売上高："
        '
        'txtFhyo2_1Kingaku11E
        '
        Me.txtFhyo2_1Kingaku11E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo2_1Kingaku11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11E.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_1Kingaku11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtFhyo2_1Kingaku11E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11E.Location = New System.Drawing.Point(289, 461)
        Me.txtFhyo2_1Kingaku11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku11E.Name = "txtFhyo2_1Kingaku11E"
        Me.txtFhyo2_1Kingaku11E.ReadOnly = true
        Me.txtFhyo2_1Kingaku11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku11E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11E.TabIndex = 22
        Me.txtFhyo2_1Kingaku11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku11E.Value = Nothing
        '
        'txtFhyo2_1Kingaku11D
        '
        Me.txtFhyo2_1Kingaku11D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo2_1Kingaku11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo2_1Kingaku11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtFhyo2_1Kingaku11D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku11D.Location = New System.Drawing.Point(146, 461)
        Me.txtFhyo2_1Kingaku11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku11D.Name = "txtFhyo2_1Kingaku11D"
        Me.txtFhyo2_1Kingaku11D.ReadOnly = true
        Me.txtFhyo2_1Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku11D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku11D.TabIndex = 21
        Me.txtFhyo2_1Kingaku11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo2_1Kingaku11D.Value = Nothing
        '
        'frmShzVR051Fuhyo21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Controls.Add(Me.lblFhyo2_1MenzeiUriage3)
        Me.Controls.Add(Me.txtFhyo2_1MenzeiUriage)
        Me.Controls.Add(Me.lblFhyo2_1MenzeiUriage1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblFhyo2_1MenzeiUriage2)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzVR051Fuhyo21"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.lblFhyo2_1MenzeiUriage2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblFhyo2_1MenzeiUriage1, 0)
        Me.Controls.SetChildIndex(Me.txtFhyo2_1MenzeiUriage, 0)
        Me.Controls.SetChildIndex(Me.lblFhyo2_1MenzeiUriage3, 0)
        Me.pnlMain.ResumeLayout(false)
        Me.pnlLabel.ResumeLayout(false)
        Me.pnlKingaku.ResumeLayout(false)
        CType(Me.txtFhyo2_1Kingaku12F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku11F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku12X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku11X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku25X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku25F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku25E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku25D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku9E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku9D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku1E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku1D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku14X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku13X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku28X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku27X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku26X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku24X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku23X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku20X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku19X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku16X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku15X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku10X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku9X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku1X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku14F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku13F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku14E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku13E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku1F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtKazeiUriageRate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku28F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku27F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku26F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku24F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku23F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku22F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku21F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku20F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku19F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku18F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku17F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku16F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku15F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku10F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku9F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku7F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku6F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku5F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku4F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku3F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku2F,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku28E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku27E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku26E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku24E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku23E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku22E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku21E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku20E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku19E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku18E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku17E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku16E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku15E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku12E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku10E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku28D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku27D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku26D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku24D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku23D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku22D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku21D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku20D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku19D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku18D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku17D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku16D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku15D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku12D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku10D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku22X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku21X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku17X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku18X,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1MenzeiUriage,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku11E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFhyo2_1Kingaku11D,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

    End Sub

End Class
