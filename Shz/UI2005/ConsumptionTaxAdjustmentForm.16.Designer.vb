Partial Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim LateVisibleAppearance953 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LateVisibleAppearance954 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LateVisibleAppearance955 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LateVisibleAppearance956 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LateVisibleAppearance957 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LateVisibleAppearance958 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku10C
        '
        Me.txtFhyo5_2Kingaku10C.Location = New System.Drawing.Point(503, 214)
        Me.txtFhyo5_2Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10C.Name = "txtFhyo5_2Kingaku10C"
        Me.txtFhyo5_2Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10C.TabIndex = 47
        Me.txtFhyo5_2Kingaku10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku10C.Value = Nothing
        '
        'txtFhyo5_2Kingaku10B
        '
        Me.txtFhyo5_2Kingaku10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10B.Location = New System.Drawing.Point(342, 214)
        Me.txtFhyo5_2Kingaku10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10B.Name = "txtFhyo5_2Kingaku10B"
        Me.txtFhyo5_2Kingaku10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10B.TabIndex = 46
        Me.txtFhyo5_2Kingaku10B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku10B.Value = Nothing
        '
        'txtFhyo5_2Kingaku10A
        '
        Me.txtFhyo5_2Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10A.Location = New System.Drawing.Point(181, 214)
        Me.txtFhyo5_2Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10A.Name = "txtFhyo5_2Kingaku10A"
        Me.txtFhyo5_2Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10A.TabIndex = 45
        Me.txtFhyo5_2Kingaku10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku10A.Value = Nothing
        '
        'txtFhyo5_2Kingaku9C
        '
        Me.txtFhyo5_2Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9C.Location = New System.Drawing.Point(503, 173)
        Me.txtFhyo5_2Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9C.Name = "txtFhyo5_2Kingaku9C"
        Me.txtFhyo5_2Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku9C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9C.TabIndex = 43
        Me.txtFhyo5_2Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku9C.Value = Nothing
        '
        'txtFhyo5_2Kingaku9B
        '
        Me.txtFhyo5_2Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9B.Location = New System.Drawing.Point(342, 173)
        Me.txtFhyo5_2Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9B.Name = "txtFhyo5_2Kingaku9B"
        Me.txtFhyo5_2Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku9B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9B.TabIndex = 42
        Me.txtFhyo5_2Kingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku9B.Value = Nothing
        '
        'txtFhyo5_2Kingaku9A
        '
        Me.txtFhyo5_2Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9A.Location = New System.Drawing.Point(181, 173)
        Me.txtFhyo5_2Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9A.Name = "txtFhyo5_2Kingaku9A"
        Me.txtFhyo5_2Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku9A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9A.TabIndex = 41
        Me.txtFhyo5_2Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku9A.Value = Nothing
        '
        'lblFhyo5_2Kingaku11x1
        '
        LateVisibleAppearance953.TextHAlignAsString = "Center"
        LateVisibleAppearance953.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku11x1.Appearance = LateVisibleAppearance953
        Me.lblFhyo5_2Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku11x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku11x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_2Kingaku11x1.Name = "lblFhyo5_2Kingaku11x1"
        Me.lblFhyo5_2Kingaku11x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku11x1.TabIndex = 51
        Me.lblFhyo5_2Kingaku11x1.Text = "第五種事業"
        '
        'lblFhyo5_2Kingaku11x2
        '
        LateVisibleAppearance954.TextHAlignAsString = "Center"
        LateVisibleAppearance954.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku11x2.Appearance = LateVisibleAppearance954
        Me.lblFhyo5_2Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku11x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku11x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_2Kingaku11x2.Name = "lblFhyo5_2Kingaku11x2"
        Me.lblFhyo5_2Kingaku11x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku11x2.TabIndex = 52
        Me.lblFhyo5_2Kingaku11x2.Text = "（サービス業等）"
        '
        'lblFhyo5_2Kingaku11No
        '
        LateVisibleAppearance955.TextHAlignAsString = "Center"
        LateVisibleAppearance955.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku11No.Appearance = LateVisibleAppearance955
        Me.lblFhyo5_2Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku11No.Location = New System.Drawing.Point(158, 248)
        Me.lblFhyo5_2Kingaku11No.Name = "lblFhyo5_2Kingaku11No"
        Me.lblFhyo5_2Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku11No.TabIndex = 53
        Me.lblFhyo5_2Kingaku11No.Text = "⑪"
        '
        'lblFhyo5_2Kingaku10x1
        '
        LateVisibleAppearance956.TextHAlignAsString = "Center"
        LateVisibleAppearance956.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku10x1.Appearance = LateVisibleAppearance956
        Me.lblFhyo5_2Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku10x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku10x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_2Kingaku10x1.Name = "lblFhyo5_2Kingaku10x1"
        Me.lblFhyo5_2Kingaku10x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku10x1.TabIndex = 44
        Me.lblFhyo5_2Kingaku10x1.Text = "第四種事業"
        '
        'lblFhyo5_2Kingaku10x2
        '
        LateVisibleAppearance957.TextHAlignAsString = "Center"
        LateVisibleAppearance957.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku10x2.Appearance = LateVisibleAppearance957
        Me.lblFhyo5_2Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku10x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku10x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_2Kingaku10x2.Name = "lblFhyo5_2Kingaku10x2"
        Me.lblFhyo5_2Kingaku10x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku10x2.TabIndex = 45
        Me.lblFhyo5_2Kingaku10x2.Text = "（その他）"
        '
        'lblFhyo5_2Kingaku10No
        '
        LateVisibleAppearance958.TextHAlignAsString = "Center"
        LateVisibleAppearance958.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku10No.Appearance = LateVisibleAppearance958
        Me.lblFhyo5_2Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku10No.Location = New System.Drawing.Point(158, 207)
        Me.lblFhyo5_2Kingaku10No.Name = "lblFhyo5_2Kingaku10No"
        Me.lblFhyo5_2Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku10No.TabIndex = 102
        Me.lblFhyo5_2Kingaku10No.Text = "⑩"
        '
        'txtFhyo5_2Kingaku11X
        '
        Me.txtFhyo5_2Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku11X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku11X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku11X.Location = New System.Drawing.Point(664, 255)
        Me.txtFhyo5_2Kingaku11X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11X.Name = "txtFhyo5_2Kingaku11X"
        Me.txtFhyo5_2Kingaku11X.ReadOnly = True
        Me.txtFhyo5_2Kingaku11X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku11X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku11X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11X.TabIndex = 52
        Me.txtFhyo5_2Kingaku11X.TabStop = False
        Me.txtFhyo5_2Kingaku11X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku11X.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine39.Location = New System.Drawing.Point(24, 247)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine39.TabIndex = 100
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo5_2Kingaku6C
        '
        Me.txtFhyo5_2Kingaku6C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6C.Location = New System.Drawing.Point(503, 57)
        Me.txtFhyo5_2Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku6C.Name = "txtFhyo5_2Kingaku6C"
        Me.txtFhyo5_2Kingaku6C.ReadOnly = True
        Me.txtFhyo5_2Kingaku6C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku6C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku6C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6C.TabIndex = 31
        Me.txtFhyo5_2Kingaku6C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku6C.Value = Nothing
        '
        'txtFhyo5_2Kingaku6B
        '
        Me.txtFhyo5_2Kingaku6B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6B.Location = New System.Drawing.Point(342, 57)
        Me.txtFhyo5_2Kingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku6B.Name = "txtFhyo5_2Kingaku6B"
        Me.txtFhyo5_2Kingaku6B.ReadOnly = True
        Me.txtFhyo5_2Kingaku6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku6B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku6B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6B.TabIndex = 30
        Me.txtFhyo5_2Kingaku6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku6B.Value = Nothing
        '
        'txtFhyo5_2Kingaku6A
        '
        Me.txtFhyo5_2Kingaku6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6A.Location = New System.Drawing.Point(181, 57)
        Me.txtFhyo5_2Kingaku6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku6A.Name = "txtFhyo5_2Kingaku6A"
        Me.txtFhyo5_2Kingaku6A.ReadOnly = True
        Me.txtFhyo5_2Kingaku6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku6A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6A.TabIndex = 29
        Me.txtFhyo5_2Kingaku6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku6A.Value = Nothing
        '
        'txtFhyo5_2Kingaku10X
        '
        Me.txtFhyo5_2Kingaku10X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku10X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku10X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku10X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku10X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku10X.Location = New System.Drawing.Point(664, 214)
        Me.txtFhyo5_2Kingaku10X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10X.Name = "txtFhyo5_2Kingaku10X"
        Me.txtFhyo5_2Kingaku10X.ReadOnly = True
        Me.txtFhyo5_2Kingaku10X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku10X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10X.TabIndex = 48
        Me.txtFhyo5_2Kingaku10X.TabStop = False
        Me.txtFhyo5_2Kingaku10X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku10X.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine37.Location = New System.Drawing.Point(25, 206)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine37.TabIndex = 96
        Me.JalnorexLine37.TabStop = False
        '
        'txtFhyo5_2Kingaku8C
        '
        Me.txtFhyo5_2Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
        Me.txtFhyo5_2Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku8C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8C.Location = New System.Drawing.Point(503, 132)
        Me.txtFhyo5_2Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku8C.Name = "txtFhyo5_2Kingaku8C"
        Me.txtFhyo5_2Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku8C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8C.TabIndex = 39
        Me.txtFhyo5_2Kingaku8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku8C.Value = Nothing
        '
        'txtFhyo5_2Kingaku7B
        '
        Me.txtFhyo5_2Kingaku7B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearEntry
    End Sub

End Class
