Partial Public Class frmShz10PerFuhyo42
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo4_2Kingaku4C
        '
        Me.txtFhyo4_2Kingaku4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku4C.Name = "txtFhyo4_2Kingaku4C"
        Me.txtFhyo4_2Kingaku4C.ReadOnly = True
        Me.txtFhyo4_2Kingaku4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku4C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4C.TabIndex = 18
        Me.txtFhyo4_2Kingaku4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku4C.Value = Nothing
        '
        'txtFhyo4_2Kingaku4B
        '
        Me.txtFhyo4_2Kingaku4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku4B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku4B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku4B.Location = New System.Drawing.Point(342, 192)
        Me.txtFhyo4_2Kingaku4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku4B.Name = "txtFhyo4_2Kingaku4B"
        Me.txtFhyo4_2Kingaku4B.ReadOnly = True
        Me.txtFhyo4_2Kingaku4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku4B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4B.TabIndex = 17
        Me.txtFhyo4_2Kingaku4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku4B.Value = Nothing
        '
        'txtFhyo4_2Kingaku4A
        '
        Me.txtFhyo4_2Kingaku4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku4A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku4A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku4A.Location = New System.Drawing.Point(181, 192)
        Me.txtFhyo4_2Kingaku4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku4A.Name = "txtFhyo4_2Kingaku4A"
        Me.txtFhyo4_2Kingaku4A.ReadOnly = True
        Me.txtFhyo4_2Kingaku4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku4A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku4A.TabIndex = 16
        Me.txtFhyo4_2Kingaku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku4A.Value = Nothing
        '
        'txtFhyo4_2Kingaku3X
        '
        Me.txtFhyo4_2Kingaku3X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku3X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku3X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku3X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku3X.Location = New System.Drawing.Point(664, 152)
        Me.txtFhyo4_2Kingaku3X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku3X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku3X.Name = "txtFhyo4_2Kingaku3X"
        Me.txtFhyo4_2Kingaku3X.ReadOnly = True
        Me.txtFhyo4_2Kingaku3X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku3X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku3X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku3X.TabIndex = 15
        Me.txtFhyo4_2Kingaku3X.TabStop = False
        Me.txtFhyo4_2Kingaku3X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku3X.Value = Nothing
        '
        'txtFhyo4_2Kingaku2X
        '
        Me.txtFhyo4_2Kingaku2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku2X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku2X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2X.Location = New System.Drawing.Point(664, 110)
        Me.txtFhyo4_2Kingaku2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku2X.Name = "txtFhyo4_2Kingaku2X"
        Me.txtFhyo4_2Kingaku2X.ReadOnly = True
        Me.txtFhyo4_2Kingaku2X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku2X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2X.TabIndex = 11
        Me.txtFhyo4_2Kingaku2X.TabStop = False
        Me.txtFhyo4_2Kingaku2X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku2X.Value = Nothing
        '
        'txtFhyo4_2Kingaku1X
        '
        Me.txtFhyo4_2Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_2Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1X.Location = New System.Drawing.Point(664, 37)
        Me.txtFhyo4_2Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1X.Name = "txtFhyo4_2Kingaku1X"
        Me.txtFhyo4_2Kingaku1X.ReadOnly = True
        Me.txtFhyo4_2Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku1X.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_2Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1X.TabIndex = 3
        Me.txtFhyo4_2Kingaku1X.TabStop = False
        Me.txtFhyo4_2Kingaku1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku1X.Value = Nothing
        '
        'lblFhyo4_2Kingaku16No
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku16No.Appearance = Appearance69
        Me.lblFhyo4_2Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku16No.Location = New System.Drawing.Point(158, 688)
        Me.lblFhyo4_2Kingaku16No.Name = "lblFhyo4_2Kingaku16No"
        Me.lblFhyo4_2Kingaku16No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku16No.TabIndex = 130
        Me.lblFhyo4_2Kingaku16No.Text = "⑯"
        '
        'lblFhyo4_2Kingaku16x2
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku16x2.Appearance = Appearance34
        Me.lblFhyo4_2Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku16x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku16x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku16x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku16x2.Location = New System.Drawing.Point(2, 708)
        Me.lblFhyo4_2Kingaku16x2.Name = "lblFhyo4_2Kingaku16x2"
        Me.lblFhyo4_2Kingaku16x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku16x2.TabIndex = 129
        Me.lblFhyo4_2Kingaku16x2.Text = "（⑮－⑭）"
        '
        'lblFhyo4_2Kingaku16x1
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku16x1.Appearance = Appearance70
        Me.lblFhyo4_2Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku16x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku16x1.Location = New System.Drawing.Point(2, 688)
        Me.lblFhyo4_2Kingaku16x1.Name = "lblFhyo4_2Kingaku16x1"
        Me.lblFhyo4_2Kingaku16x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku16x1.TabIndex = 128
        Me.lblFhyo4_2Kingaku16x1.Text = "合計差引譲渡割額"
        '
        'lblFhyo4_2Kingaku15No
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku15No.Appearance = Appearance71
        Me.lblFhyo4_2Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku15No.Location = New System.Drawing.Point(158, 646)
        Me.lblFhyo4_2Kingaku15No.Name = "lblFhyo4_2Kingaku15No"
        Me.lblFhyo4_2Kingaku15No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku15No.TabIndex = 127
        Me.lblFhyo4_2Kingaku15No.Text = "⑮"
        '
        'lblFhyo4_2Kingaku14No
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku14No.Appearance = Appearance72
        Me.lblFhyo4_2Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku14No.Location = New System.Drawing.Point(158, 606)
        Me.lblFhyo4_2Kingaku14No.Name = "lblFhyo4_2Kingaku14No"
        Me.lblFhyo4_2Kingaku14No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku14No.TabIndex = 126
        Me.lblFhyo4_2Kingaku14No.Text = "⑭"
        '
        'lblFhyo4_2Kingaku15
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku15.Appearance = Appearance75
        Me.lblFhyo4_2Kingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku15.JustifyFull = True
        Me.lblFhyo4_2Kingaku15.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku15.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku15.Location = New System.Drawing.Point(48, 646)
        Me.lblFhyo4_2Kingaku15.Name = "lblFhyo4_2Kingaku15"
        Me.lblFhyo4_2Kingaku15.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_2Kingaku15.TabIndex = 125
        Me.lblFhyo4_2Kingaku15.Text = "納税額"
        '
        'lblFhyo4_2Kingaku14
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku14.Appearance = Appearance87
        Me.lblFhyo4_2Kingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku14.JustifyFull = True
        Me.lblFhyo4_2Kingaku14.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku14.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku14.Location = New System.Drawing.Point(48, 606)
        Me.lblFhyo4_2Kingaku14.Name = "lblFhyo4_2Kingaku14"
        Me.lblFhyo4_2Kingaku14.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_2Kingaku14.TabIndex = 124
        Me.lblFhyo4_2Kingaku14.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 606)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(18, 80)
        Me.lblJotoWarigaku.TabIndex = 123
        Me.lblJotoWarigaku.TabStop = False
        Me.lblJotoWarigaku.Text = "譲渡割額"
        Me.lblJotoWarigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 605)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo4_2Kingaku13No
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku13No.Appearance = Appearance78
        Me.lblFhyo4_2Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku13No.Location = New System.Drawing.Point(158, 554)
        Me.lblFhyo4_2Kingaku13No.Name = "lblFhyo4_2Kingaku13No"
        Me.lblFhyo4_2Kingaku13No.Size = New System.Drawing.Size(20, 50)
        Me.lblFhyo4_2Kingaku13No.TabIndex = 119
        Me.lblFhyo4_2Kingaku13No.Text = "⑬"
        '
        'lblFhyo4_2Kingaku12No
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku12No.Appearance = Appearance79
        Me.lblFhyo4_2Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku12No.Location = New System.Drawing.Point(158, 514)
        Me.lblFhyo4_2Kingaku12No.Name = "lblFhyo4_2Kingaku12No"
        Me.lblFhyo4_2Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku12No.TabIndex = 114
        Me.lblFhyo4_2Kingaku12No.Text = "⑫"
        '
        'lblFhyo4_2Kingaku12
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku12.Appearance = Appearance80
        Me.lblFhyo4_2Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku12.JustifyFull = True
        Me.lblFhyo4_2Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku12.Location = New System.Drawing.Point(48, 514)
        Me.lblFhyo4_2Kingaku12.Name = "lblFhyo4_2Kingaku12"
        Me.lblFhyo4_2Kingaku12.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_2Kingaku12.TabIndex = 113
        Me.lblFhyo4_2Kingaku12.Text = "差引税額"
        '
        'lblFhyo4_2Kingaku11No
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku11No.Appearance = Appearance81
        Me.lblFhyo4_2Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku11No.Location = New System.Drawing.Point(158, 472)
        Me.lblFhyo4_2Kingaku11No.Name = "lblFhyo4_2Kingaku11No"
        Me.lblFhyo4_2Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku11No.TabIndex = 112
        Me.lblFhyo4_2Kingaku11No.Text = "⑪"
        '
        'lblFhyo4_2Kingaku11x2
        '
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku11x2.Appearance = Appearance82
        Me.lblFhyo4_2Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku11x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku11x2.Location = New System.Drawing.Point(48, 492)
        Me.lblFhyo4_2Kingaku11x2.Name = "lblFhyo4_2Kingaku11x2"
        Me.lblFhyo4_2Kingaku11x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku11x2.TabIndex = 111
        Me.lblFhyo4_2Kingaku11x2.Text = "還付税額"
        '
        'lblFhyo4_2Kingaku11x1
        '
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku11x1.Appearance = Appearance83
        Me.lblFhyo4_2Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku11x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku11x1.Location = New System.Drawing.Point(48, 472)
        Me.lblFhyo4_2Kingaku11x1.Name = "lblFhyo4_2Kingaku11x1"
        Me.lblFhyo4_2Kingaku11x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku11x1.TabIndex = 110
        Me.lblFhyo4_2Kingaku11x1.Text = "控除不足"
        '
        'lblChihoShohizei3
        '
        Me.lblChihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei3.IsVertical = True
        Me.lblChihoShohizei3.Location = New System.Drawing.Point(31, 474)
        Me.lblChihoShohizei3.Name = "lblChihoShohizei3"
        Me.lblChihoShohizei3.Size = New System.Drawing.Size(15, 80)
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
        Me.lblChihoShohizei2.Location = New System.Drawing.Point(16, 474)
        Me.lblChihoShohizei2.Name = "lblChihoShohizei2"
        Me.lblChihoShohizei2.Size = New System.Drawing.Size(15, 80)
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
        Me.lblChihoShohizei1.Location = New System.Drawing.Point(1, 474)
        Me.lblChihoShohizei1.Name = "lblChihoShohizei1"
        Me.lblChihoShohizei1.Size = New System.Drawing.Size(15, 80)
        Me.lblChihoShohizei1.TabIndex = 105
        Me.lblChihoShohizei1.TabStop = False
        Me.lblChihoShohizei1.Text = "地方消費税の"
        Me.lblChihoShohizei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(47, 472)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine22.TabIndex = 104
        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo4_2Kingaku10No
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku10No.Appearance = Appearance77
        Me.lblFhyo4_2Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku10No.Location = New System.Drawing.Point(158, 432)
        Me.lblFhyo4_2Kingaku10No.Name = "lblFhyo4_2Kingaku10No"
        Me.lblFhyo4_2Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku10No.TabIndex = 103
        Me.lblFhyo4_2Kingaku10No.Text = "⑩"
        '
        'lblFhyo4_2Kingaku10x2
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku10x2.Appearance = Appearance84
        Me.lblFhyo4_2Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku10x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku10x2.Location = New System.Drawing.Point(2, 452)
        Me.lblFhyo4_2Kingaku10x2.Name = "lblFhyo4_2Kingaku10x2"
        Me.lblFhyo4_2Kingaku10x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku10x2.TabIndex = 102
        Me.lblFhyo4_2Kingaku10x2.Text = "（⑨－⑧）"
        '
        'lblFhyo4_2Kingaku10x1
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku10x1.Appearance = Appearance85
        Me.lblFhyo4_2Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku10x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku10x1.Location = New System.Drawing.Point(2, 432)
        Me.lblFhyo4_2Kingaku10x1.Name = "lblFhyo4_2Kingaku10x1"
        Me.lblFhyo4_2Kingaku10x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku10x1.TabIndex = 101
        Me.lblFhyo4_2Kingaku10x1.Text = "合計差引税額"
        '
        'lblFhyo4_2Kingaku9No
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku9No.Appearance = Appearance86
        Me.lblFhyo4_2Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku9No.Location = New System.Drawing.Point(158, 390)
        Me.lblFhyo4_2Kingaku9No.Name = "lblFhyo4_2Kingaku9No"
        Me.lblFhyo4_2Kingaku9No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku9No.TabIndex = 100
        Me.lblFhyo4_2Kingaku9No.Text = "⑨"
        '
        'lblFhyo4_2Kingaku9x2
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku9x2.Appearance = Appearance73
        Me.lblFhyo4_2Kingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku9x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku9x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku9x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku9x2.Location = New System.Drawing.Point(2, 410)
        Me.lblFhyo4_2Kingaku9x2.Name = "lblFhyo4_2Kingaku9x2"
        Me.lblFhyo4_2Kingaku9x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku9x2.TabIndex = 99
        Me.lblFhyo4_2Kingaku9x2.Text = "（②＋③－⑦）"
        '
        'lblFhyo4_2Kingaku9x1
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku9x1.Appearance = Appearance74
        Me.lblFhyo4_2Kingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
