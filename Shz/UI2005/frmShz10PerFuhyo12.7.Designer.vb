Partial Class frmShz10PerFuhyo12
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo1_2Kingaku3X.TabStop = False
        Me.txtFhyo1_2Kingaku3X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku3X.Value = Nothing
        Me.txtFhyo1_2Kingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtFhyo1_2Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku3C.Location = New System.Drawing.Point(503, 170)
        Me.txtFhyo1_2Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku3C.Name = "txtFhyo1_2Kingaku3C"
        Me.txtFhyo1_2Kingaku3C.ReadOnly = True
        Me.txtFhyo1_2Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_2Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku3C.TabIndex = 16
        Me.txtFhyo1_2Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku3C.Value = Nothing
        '
        'txtFhyo1_2Kingaku3B
        '
        Me.txtFhyo1_2Kingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtFhyo1_2Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku3B.Location = New System.Drawing.Point(342, 170)
        Me.txtFhyo1_2Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku3B.Name = "txtFhyo1_2Kingaku3B"
        Me.txtFhyo1_2Kingaku3B.ReadOnly = True
        Me.txtFhyo1_2Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_2Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku3B.TabIndex = 15
        Me.txtFhyo1_2Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku3B.Value = Nothing
        '
        'txtFhyo1_2Kingaku3A
        '
        Me.txtFhyo1_2Kingaku3A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtFhyo1_2Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku3A.Location = New System.Drawing.Point(181, 170)
        Me.txtFhyo1_2Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku3A.Name = "txtFhyo1_2Kingaku3A"
        Me.txtFhyo1_2Kingaku3A.ReadOnly = True
        Me.txtFhyo1_2Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_2Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku3A.TabIndex = 14
        Me.txtFhyo1_2Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku3A.Value = Nothing
        '
        'txtFhyo1_2Kingaku1_1X
        '
        Me.txtFhyo1_2Kingaku1_1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku1_1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku1_1X.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtFhyo1_2Kingaku1_1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku1_1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1_1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1_1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku1_1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1_1X.Location = New System.Drawing.Point(664, 49)
        Me.txtFhyo1_2Kingaku1_1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku1_1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku1_1X.Name = "txtFhyo1_2Kingaku1_1X"
        Me.txtFhyo1_2Kingaku1_1X.ReadOnly = True
        Me.txtFhyo1_2Kingaku1_1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_2Kingaku1_1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku1_1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1_1X.TabIndex = 7
        Me.txtFhyo1_2Kingaku1_1X.TabStop = False
        Me.txtFhyo1_2Kingaku1_1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku1_1X.Value = Nothing
        '
        'txtFhyo1_2Kingaku1X
        '
        Me.txtFhyo1_2Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku1X.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtFhyo1_2Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1X.Location = New System.Drawing.Point(664, 16)
        Me.txtFhyo1_2Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku1X.Name = "txtFhyo1_2Kingaku1X"
        Me.txtFhyo1_2Kingaku1X.ReadOnly = True
        Me.txtFhyo1_2Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1_2Kingaku1X.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_2Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1X.TabIndex = 3
        Me.txtFhyo1_2Kingaku1X.TabStop = False
        Me.txtFhyo1_2Kingaku1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku1X.Value = Nothing
        '
        'lblFhyo1_2Kingaku16No
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku16No.Appearance = Appearance48
        Me.lblFhyo1_2Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku16No.Location = New System.Drawing.Point(158, 783)
        Me.lblFhyo1_2Kingaku16No.Name = "lblFhyo1_2Kingaku16No"
        Me.lblFhyo1_2Kingaku16No.Size = New System.Drawing.Size(20, 34)
        Me.lblFhyo1_2Kingaku16No.TabIndex = 130
        Me.lblFhyo1_2Kingaku16No.Text = "⑯"
        '
        'lblFhyo1_2Kingaku16x2
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Top"
        Me.lblFhyo1_2Kingaku16x2.Appearance = Appearance49
        Me.lblFhyo1_2Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku16x2.JustifyFull = True
        Me.lblFhyo1_2Kingaku16x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku16x2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku16x2.Location = New System.Drawing.Point(2, 800)
        Me.lblFhyo1_2Kingaku16x2.Name = "lblFhyo1_2Kingaku16x2"
        Me.lblFhyo1_2Kingaku16x2.Size = New System.Drawing.Size(155, 18)
        Me.lblFhyo1_2Kingaku16x2.TabIndex = 129
        Me.lblFhyo1_2Kingaku16x2.Text = "（⑮－⑭）"
        '
        'lblFhyo1_2Kingaku16x1
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku16x1.Appearance = Appearance50
        Me.lblFhyo1_2Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku16x1.JustifyFull = True
        Me.lblFhyo1_2Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku16x1.Location = New System.Drawing.Point(2, 780)
        Me.lblFhyo1_2Kingaku16x1.Name = "lblFhyo1_2Kingaku16x1"
        Me.lblFhyo1_2Kingaku16x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_2Kingaku16x1.TabIndex = 128
        Me.lblFhyo1_2Kingaku16x1.Text = "合計差引譲渡割額"
        '
        'lblFhyo1_2Kingaku15No
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku15No.Appearance = Appearance51
        Me.lblFhyo1_2Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku15No.Location = New System.Drawing.Point(158, 744)
        Me.lblFhyo1_2Kingaku15No.Name = "lblFhyo1_2Kingaku15No"
        Me.lblFhyo1_2Kingaku15No.Size = New System.Drawing.Size(20, 27)
        Me.lblFhyo1_2Kingaku15No.TabIndex = 127
        Me.lblFhyo1_2Kingaku15No.Text = "⑮"
        '
        'lblFhyo1_2Kingaku14No
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku14No.Appearance = Appearance52
        Me.lblFhyo1_2Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku14No.Location = New System.Drawing.Point(158, 697)
        Me.lblFhyo1_2Kingaku14No.Name = "lblFhyo1_2Kingaku14No"
        Me.lblFhyo1_2Kingaku14No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_2Kingaku14No.TabIndex = 126
        Me.lblFhyo1_2Kingaku14No.Text = "⑭"
        '
        'lblFhyo1_2Kingaku15
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku15.Appearance = Appearance53
        Me.lblFhyo1_2Kingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku15.JustifyFull = True
        Me.lblFhyo1_2Kingaku15.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku15.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku15.Location = New System.Drawing.Point(48, 738)
        Me.lblFhyo1_2Kingaku15.Name = "lblFhyo1_2Kingaku15"
        Me.lblFhyo1_2Kingaku15.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_2Kingaku15.TabIndex = 125
        Me.lblFhyo1_2Kingaku15.Text = "納税額"
        '
        'lblFhyo1_2Kingaku14
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku14.Appearance = Appearance54
        Me.lblFhyo1_2Kingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku14.JustifyFull = True
        Me.lblFhyo1_2Kingaku14.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku14.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku14.Location = New System.Drawing.Point(48, 697)
        Me.lblFhyo1_2Kingaku14.Name = "lblFhyo1_2Kingaku14"
        Me.lblFhyo1_2Kingaku14.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_2Kingaku14.TabIndex = 124
        Me.lblFhyo1_2Kingaku14.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 697)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(18, 80)
        Me.lblJotoWarigaku.TabIndex = 123
        Me.lblJotoWarigaku.TabStop = False
        Me.lblJotoWarigaku.Text = "譲渡割額"
        Me.lblJotoWarigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 696)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo1_2Kingaku13No
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku13No.Appearance = Appearance55
        Me.lblFhyo1_2Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku13No.Location = New System.Drawing.Point(158, 655)
        Me.lblFhyo1_2Kingaku13No.Name = "lblFhyo1_2Kingaku13No"
        Me.lblFhyo1_2Kingaku13No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_2Kingaku13No.TabIndex = 119
        Me.lblFhyo1_2Kingaku13No.Text = "⑬"
        '
        'lblFhyo1_2Kingaku13x3
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Top"
        Me.lblFhyo1_2Kingaku13x3.Appearance = Appearance56
        Me.lblFhyo1_2Kingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku13x3.JustifyFull = True
        Me.lblFhyo1_2Kingaku13x3.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku13x3.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku13x3.Location = New System.Drawing.Point(2, 682)
        Me.lblFhyo1_2Kingaku13x3.Name = "lblFhyo1_2Kingaku13x3"
        Me.lblFhyo1_2Kingaku13x3.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1_2Kingaku13x3.TabIndex = 118
        Me.lblFhyo1_2Kingaku13x3.Text = "（⑫－⑪）"
        '
        'lblFhyo1_2Kingaku13x2
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku13x2.Appearance = Appearance57
        Me.lblFhyo1_2Kingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku13x2.JustifyFull = True
        Me.lblFhyo1_2Kingaku13x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku13x2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku13x2.Location = New System.Drawing.Point(2, 669)
        Me.lblFhyo1_2Kingaku13x2.Name = "lblFhyo1_2Kingaku13x2"
        Me.lblFhyo1_2Kingaku13x2.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1_2Kingaku13x2.TabIndex = 117
        Me.lblFhyo1_2Kingaku13x2.Text = "課税標準となる消費税額"
        '
        'lblFhyo1_2Kingaku13x1
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku13x1.Appearance = Appearance58
        Me.lblFhyo1_2Kingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku13x1.JustifyFull = True
        Me.lblFhyo1_2Kingaku13x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku13x1.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku13x1.Location = New System.Drawing.Point(2, 656)
        Me.lblFhyo1_2Kingaku13x1.Name = "lblFhyo1_2Kingaku13x1"
        Me.lblFhyo1_2Kingaku13x1.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1_2Kingaku13x1.TabIndex = 116
        Me.lblFhyo1_2Kingaku13x1.Text = "合計差引地方消費税の"
        '
        'lblFhyo1_2Kingaku12No
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku12No.Appearance = Appearance59
        Me.lblFhyo1_2Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku12No.Location = New System.Drawing.Point(158, 614)
        Me.lblFhyo1_2Kingaku12No.Name = "lblFhyo1_2Kingaku12No"
        Me.lblFhyo1_2Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_2Kingaku12No.TabIndex = 114
        Me.lblFhyo1_2Kingaku12No.Text = "⑫"
        '
        'lblFhyo1_2Kingaku12
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku12.Appearance = Appearance60
        Me.lblFhyo1_2Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku12.JustifyFull = True
        Me.lblFhyo1_2Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku12.Location = New System.Drawing.Point(48, 614)
        Me.lblFhyo1_2Kingaku12.Name = "lblFhyo1_2Kingaku12"
        Me.lblFhyo1_2Kingaku12.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_2Kingaku12.TabIndex = 113
        Me.lblFhyo1_2Kingaku12.Text = "差引税額"
        '
        'lblFhyo1_2Kingaku11No
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku11No.Appearance = Appearance61
        Me.lblFhyo1_2Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku11No.Location = New System.Drawing.Point(158, 573)
        Me.lblFhyo1_2Kingaku11No.Name = "lblFhyo1_2Kingaku11No"
        Me.lblFhyo1_2Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_2Kingaku11No.TabIndex = 112
        Me.lblFhyo1_2Kingaku11No.Text = "⑪"
        '
        'lblFhyo1_2Kingaku11x2
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Top"
        Me.lblFhyo1_2Kingaku11x2.Appearance = Appearance62
        Me.lblFhyo1_2Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku11x2.JustifyFull = True
        Me.lblFhyo1_2Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku11x2.Location = New System.Drawing.Point(48, 593)
        Me.lblFhyo1_2Kingaku11x2.Name = "lblFhyo1_2Kingaku11x2"
        Me.lblFhyo1_2Kingaku11x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_2Kingaku11x2.TabIndex = 111
        Me.lblFhyo1_2Kingaku11x2.Text = "還付税額"
        '
        'lblFhyo1_2Kingaku11x1
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku11x1.Appearance = Appearance63
        Me.lblFhyo1_2Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku11x1.JustifyFull = True
        Me.lblFhyo1_2Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku11x1.Location = New System.Drawing.Point(48, 573)
        Me.lblFhyo1_2Kingaku11x1.Name = "lblFhyo1_2Kingaku11x1"
        Me.lblFhyo1_2Kingaku11x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_2Kingaku11x1.TabIndex = 110
        Me.lblFhyo1_2Kingaku11x1.Text = "控除不足"
        '
        'lblChihoShohizei3
        '
        Me.lblChihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei3.IsVertical = True
        Me.lblChihoShohizei3.Location = New System.Drawing.Point(31, 575)
        Me.lblChihoShohizei3.Name = "lblChihoShohizei3"
        Me.lblChihoShohizei3.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei3.TabIndex = 109
        Me.lblChihoShohizei3.TabStop = False
        Me.lblChihoShohizei3.Text = "る消費税額"
        Me.lblChihoShohizei3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei2
        '
        Me.lblChihoShohizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei2.IsVertical = True
        Me.lblChihoShohizei2.Location = New System.Drawing.Point(16, 575)
        Me.lblChihoShohizei2.Name = "lblChihoShohizei2"
        Me.lblChihoShohizei2.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei2.TabIndex = 108
        Me.lblChihoShohizei2.TabStop = False
        Me.lblChihoShohizei2.Text = "課税標準とな"
        Me.lblChihoShohizei2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei1
        '
        Me.lblChihoShohizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei1.IsVertical = True
        Me.lblChihoShohizei1.Location = New System.Drawing.Point(1, 575)
        Me.lblChihoShohizei1.Name = "lblChihoShohizei1"
        Me.lblChihoShohizei1.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei1.TabIndex = 105
        Me.lblChihoShohizei1.TabStop = False
        Me.lblChihoShohizei1.Text = "地方消費税の"
        Me.lblChihoShohizei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine22.Location = New System.Drawing.Point(47, 572)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine22.TabIndex = 104
        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo1_2Kingaku10No
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku10No.Appearance = Appearance64
        Me.lblFhyo1_2Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku10No.Location = New System.Drawing.Point(158, 531)
        Me.lblFhyo1_2Kingaku10No.Name = "lblFhyo1_2Kingaku10No"
        Me.lblFhyo1_2Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_2Kingaku10No.TabIndex = 103
        Me.lblFhyo1_2Kingaku10No.Text = "⑩"
        '
        'lblFhyo1_2Kingaku10x2
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Top"
        Me.lblFhyo1_2Kingaku10x2.Appearance = Appearance65
        Me.lblFhyo1_2Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku10x2.JustifyFull = True
        Me.lblFhyo1_2Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku10x2.Location = New System.Drawing.Point(2, 551)
        Me.lblFhyo1_2Kingaku10x2.Name = "lblFhyo1_2Kingaku10x2"
        Me.lblFhyo1_2Kingaku10x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_2Kingaku10x2.TabIndex = 102
        Me.lblFhyo1_2Kingaku10x2.Text = "（⑨－⑧）"
        '
        'lblFhyo1_2Kingaku10x1
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku10x1.Appearance = Appearance66
        Me.lblFhyo1_2Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku10x1.JustifyFull = True
        Me.lblFhyo1_2Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku10x1.Location = New System.Drawing.Point(2, 531)
        Me.lblFhyo1_2Kingaku10x1.Name = "lblFhyo1_2Kingaku10x1"
        Me.lblFhyo1_2Kingaku10x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_2Kingaku10x1.TabIndex = 101
        Me.lblFhyo1_2Kingaku10x1.Text = "合計差引税額"
        '
        'lblFhyo1_2Kingaku9No
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku9No.Appearance = Appearance67
        Me.lblFhyo1_2Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
