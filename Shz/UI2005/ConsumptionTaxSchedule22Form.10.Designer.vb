Partial Class frmShzVR030Fuhyo22
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR030Fuhyo22))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo2_2Kingaku19A
        '
        Me.txtFhyo2_2Kingaku19A.Location = New System.Drawing.Point(3, 789)
        Me.txtFhyo2_2Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku19A.Name = "txtFhyo2_2Kingaku19A"
        Me.txtFhyo2_2Kingaku19A.ReadOnly = True
        Me.txtFhyo2_2Kingaku19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku19A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19A.TabIndex = 41
        Me.txtFhyo2_2Kingaku19A.TabStop = False
        Me.txtFhyo2_2Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku19A.Value = Nothing
        '
        'txtFhyo2_2Kingaku15A
        '
        Me.txtFhyo2_2Kingaku15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_2Kingaku15A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku15A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku15A.Location = New System.Drawing.Point(3, 625)
        Me.txtFhyo2_2Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku15A.Name = "txtFhyo2_2Kingaku15A"
        Me.txtFhyo2_2Kingaku15A.ReadOnly = True
        Me.txtFhyo2_2Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku15A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku15A.TabIndex = 25
        Me.txtFhyo2_2Kingaku15A.TabStop = False
        Me.txtFhyo2_2Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku15A.Value = Nothing
        '
        'txtFhyo2_2Kingaku16A
        '
        Me.txtFhyo2_2Kingaku16A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku16A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_2Kingaku16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku16A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku16A.Location = New System.Drawing.Point(3, 666)
        Me.txtFhyo2_2Kingaku16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku16A.Name = "txtFhyo2_2Kingaku16A"
        Me.txtFhyo2_2Kingaku16A.ReadOnly = True
        Me.txtFhyo2_2Kingaku16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_2Kingaku16A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku16A.TabIndex = 29
        Me.txtFhyo2_2Kingaku16A.TabStop = False
        Me.txtFhyo2_2Kingaku16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo2_2Kingaku16A.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.cnsBackSlash
        Me.JalnorexLine31.Location = New System.Drawing.Point(143, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine31.TabIndex = 891
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.cnsBackSlash
        Me.JalnorexLine32.Location = New System.Drawing.Point(286, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine32.TabIndex = 892
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.cnsBackSlash
        Me.JalnorexLine33.Location = New System.Drawing.Point(429, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine33.TabIndex = 893
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine119.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine119.Location = New System.Drawing.Point(2, 83)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine119.TabIndex = 682
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine126.Location = New System.Drawing.Point(145, 83)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine126.TabIndex = 689
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine133.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine133.Location = New System.Drawing.Point(288, 83)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine133.TabIndex = 715
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine56.Location = New System.Drawing.Point(431, 83)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine56.TabIndex = 904
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine120.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine120.Location = New System.Drawing.Point(2, 124)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine120.TabIndex = 683
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine127.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine127.Location = New System.Drawing.Point(145, 124)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine127.TabIndex = 690
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine134.Location = New System.Drawing.Point(288, 124)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine134.TabIndex = 716
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine59.Location = New System.Drawing.Point(431, 124)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine59.TabIndex = 905
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine121.Location = New System.Drawing.Point(2, 165)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine121.TabIndex = 684
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine128.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine128.Location = New System.Drawing.Point(145, 165)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine128.TabIndex = 691
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine135.Location = New System.Drawing.Point(288, 165)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine135.TabIndex = 717
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine122.Location = New System.Drawing.Point(2, 206)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine122.TabIndex = 685
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine129.Location = New System.Drawing.Point(145, 206)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine129.TabIndex = 692
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine136.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine136.Location = New System.Drawing.Point(288, 206)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine136.TabIndex = 718
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine64.Location = New System.Drawing.Point(431, 206)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine64.TabIndex = 906
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine123.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine123.Location = New System.Drawing.Point(2, 247)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine123.TabIndex = 686
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine130.Location = New System.Drawing.Point(145, 247)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine130.TabIndex = 693
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine137.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine137.Location = New System.Drawing.Point(288, 247)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine137.TabIndex = 719
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine74.Location = New System.Drawing.Point(431, 247)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(142, 41)
        Me.JalnorexLine74.TabIndex = 907
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine124.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine124.TabIndex = 687
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine131.Location = New System.Drawing.Point(145, 288)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine131.TabIndex = 694
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine138.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine138.Location = New System.Drawing.Point(288, 288)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine138.TabIndex = 720
        Me.JalnorexLine138.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine125.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine125.TabIndex = 688
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine132.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine132.Location = New System.Drawing.Point(145, 329)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine132.TabIndex = 695
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine139.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine139.Location = New System.Drawing.Point(288, 329)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine139.TabIndex = 721
        Me.JalnorexLine139.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine70.Location = New System.Drawing.Point(2, 452)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine70.TabIndex = 899
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine72.Location = New System.Drawing.Point(145, 452)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine72.TabIndex = 901
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine71.Location = New System.Drawing.Point(2, 493)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine71.TabIndex = 900
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine73.Location = New System.Drawing.Point(145, 493)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine73.TabIndex = 902
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine75.Location = New System.Drawing.Point(2, 534)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine75.TabIndex = 909
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.LineType = Framework.UI.JalnorexLine.LineTypes.cnsCrossData
        Me.JalnorexLine76.Location = New System.Drawing.Point(145, 534)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(143, 41)
        Me.JalnorexLine76.TabIndex = 910
        Me.JalnorexLine76.TabStop = False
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
        'lblTitle1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance4
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 862
        Me.lblTitle1.Text = "第４－(６)号様式"
        '
        'frmShzVR030Fuhyo22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzVR030Fuhyo22"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLabel.ResumeLayout(False)
        Me.pnlKingaku.ResumeLayout(False)
        CType(Me.txtFhyo2_2Kingaku23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku23X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku12X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku11X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku1X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku15X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku14X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku13X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku7X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku4X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2_2Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
