Partial Class frmShz10PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()

        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_2Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku3A.Location = New System.Drawing.Point(181, 277)
        Me.txtFhyo5_2Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku3A.Name = "txtFhyo5_2Kingaku3A"
        Me.txtFhyo5_2Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3A.TabIndex = 16
        Me.txtFhyo5_2Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku3A.Value = Nothing
        '
        'txtFhyo5_2Kingaku2A
        '
        Me.txtFhyo5_2Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku2A.Location = New System.Drawing.Point(181, 236)
        Me.txtFhyo5_2Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku2A.Name = "txtFhyo5_2Kingaku2A"
        Me.txtFhyo5_2Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2A.TabIndex = 12
        Me.txtFhyo5_2Kingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku2A.Value = Nothing
        '
        'lblFhyo5_2Kingaku4x1
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku4x1.Appearance = Appearance63
        Me.lblFhyo5_2Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku4x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku4x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku4x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku4x1.Location = New System.Drawing.Point(2, 313)
        Me.lblFhyo5_2Kingaku4x1.Name = "lblFhyo5_2Kingaku4x1"
        Me.lblFhyo5_2Kingaku4x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku4x1.TabIndex = 30
        Me.lblFhyo5_2Kingaku4x1.Text = "控除対象仕入税額の計算"
        '
        'lblFhyo5_2Kingaku4x2
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku4x2.Appearance = Appearance64
        Me.lblFhyo5_2Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku4x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku4x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku4x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku4x2.Location = New System.Drawing.Point(2, 331)
        Me.lblFhyo5_2Kingaku4x2.Name = "lblFhyo5_2Kingaku4x2"
        Me.lblFhyo5_2Kingaku4x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku4x2.TabIndex = 31
        Me.lblFhyo5_2Kingaku4x2.Text = "の基礎となる消費税額"
        '
        'lblFhyo5_2Kingaku1x2
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku1x2.Appearance = Appearance65
        Me.lblFhyo5_2Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku1x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku1x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku1x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku1x2.Location = New System.Drawing.Point(2, 208)
        Me.lblFhyo5_2Kingaku1x2.Name = "lblFhyo5_2Kingaku1x2"
        Me.lblFhyo5_2Kingaku1x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku1x2.TabIndex = 10
        Me.lblFhyo5_2Kingaku1x2.Text = "対する消費税額"
        '
        'txtFhyo5_2Kingaku4X
        '
        Me.txtFhyo5_2Kingaku4X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku4X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku4X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku4X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4X.Location = New System.Drawing.Point(664, 329)
        Me.txtFhyo5_2Kingaku4X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku4X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku4X.Name = "txtFhyo5_2Kingaku4X"
        Me.txtFhyo5_2Kingaku4X.ReadOnly = True
        Me.txtFhyo5_2Kingaku4X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku4X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku4X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4X.TabIndex = 23
        Me.txtFhyo5_2Kingaku4X.TabStop = False
        Me.txtFhyo5_2Kingaku4X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku4X.Value = Nothing
        '
        'txtFhyo5_2Kingaku3X
        '
        Me.txtFhyo5_2Kingaku3X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku3X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku3X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku3X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku3X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku3X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku3X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku3X.Location = New System.Drawing.Point(664, 277)
        Me.txtFhyo5_2Kingaku3X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku3X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku3X.Name = "txtFhyo5_2Kingaku3X"
        Me.txtFhyo5_2Kingaku3X.ReadOnly = True
        Me.txtFhyo5_2Kingaku3X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku3X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku3X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3X.TabIndex = 19
        Me.txtFhyo5_2Kingaku3X.TabStop = False
        Me.txtFhyo5_2Kingaku3X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku3X.Value = Nothing
        '
        'txtFhyo5_2Kingaku2X
        '
        Me.txtFhyo5_2Kingaku2X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku2X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku2X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku2X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku2X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku2X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku2X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku2X.Location = New System.Drawing.Point(664, 236)
        Me.txtFhyo5_2Kingaku2X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku2X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku2X.Name = "txtFhyo5_2Kingaku2X"
        Me.txtFhyo5_2Kingaku2X.ReadOnly = True
        Me.txtFhyo5_2Kingaku2X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku2X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku2X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2X.TabIndex = 15
        Me.txtFhyo5_2Kingaku2X.TabStop = False
        Me.txtFhyo5_2Kingaku2X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku2X.Value = Nothing
        '
        'txtFhyo5_2Kingaku1X
        '
        Me.txtFhyo5_2Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku1X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_2Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1X.Location = New System.Drawing.Point(664, 195)
        Me.txtFhyo5_2Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku1X.Name = "txtFhyo5_2Kingaku1X"
        Me.txtFhyo5_2Kingaku1X.ReadOnly = True
        Me.txtFhyo5_2Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1X.TabIndex = 11
        Me.txtFhyo5_2Kingaku1X.TabStop = False
        Me.txtFhyo5_2Kingaku1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku1X.Value = Nothing
        '
        'lblFhyo5_2Kingaku4No
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku4No.Appearance = Appearance66
        Me.lblFhyo5_2Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku4No.Location = New System.Drawing.Point(158, 311)
        Me.lblFhyo5_2Kingaku4No.Name = "lblFhyo5_2Kingaku4No"
        Me.lblFhyo5_2Kingaku4No.Size = New System.Drawing.Size(20, 58)
        Me.lblFhyo5_2Kingaku4No.TabIndex = 33
        Me.lblFhyo5_2Kingaku4No.Text = "④"
        '
        'lblFhyo5_2Kingaku3No
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku3No.Appearance = Appearance67
        Me.lblFhyo5_2Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku3No.Location = New System.Drawing.Point(158, 270)
        Me.lblFhyo5_2Kingaku3No.Name = "lblFhyo5_2Kingaku3No"
        Me.lblFhyo5_2Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku3No.TabIndex = 25
        Me.lblFhyo5_2Kingaku3No.Text = "③"
        '
        'lblFhyo5_2Kingaku3x2
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Top"
        Me.lblFhyo5_2Kingaku3x2.Appearance = Appearance68
        Me.lblFhyo5_2Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku3x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku3x2.Location = New System.Drawing.Point(2, 290)
        Me.lblFhyo5_2Kingaku3x2.Name = "lblFhyo5_2Kingaku3x2"
        Me.lblFhyo5_2Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku3x2.TabIndex = 24
        Me.lblFhyo5_2Kingaku3x2.Text = "に係る消費税額"
        '
        'lblFhyo5_2Kingaku3x1
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_2Kingaku3x1.Appearance = Appearance69
        Me.lblFhyo5_2Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku3x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku3x1.Location = New System.Drawing.Point(2, 270)
        Me.lblFhyo5_2Kingaku3x1.Name = "lblFhyo5_2Kingaku3x1"
        Me.lblFhyo5_2Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku3x1.TabIndex = 23
        Me.lblFhyo5_2Kingaku3x1.Text = "売上対価の返還等"
        '
        'lblFhyo5_2Kingaku2No
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku2No.Appearance = Appearance70
        Me.lblFhyo5_2Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku2No.Location = New System.Drawing.Point(158, 229)
        Me.lblFhyo5_2Kingaku2No.Name = "lblFhyo5_2Kingaku2No"
        Me.lblFhyo5_2Kingaku2No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku2No.TabIndex = 18
        Me.lblFhyo5_2Kingaku2No.Text = "②"
        '
        'lblFhyo5_2Kingaku2x1
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku2x1.Appearance = Appearance71
        Me.lblFhyo5_2Kingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku2x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku2x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku2x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku2x1.Location = New System.Drawing.Point(2, 230)
        Me.lblFhyo5_2Kingaku2x1.Name = "lblFhyo5_2Kingaku2x1"
        Me.lblFhyo5_2Kingaku2x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku2x1.TabIndex = 16
        Me.lblFhyo5_2Kingaku2x1.Text = "貸倒回収に"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom_Right
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 310)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom_Right
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 269)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        '
        'lblFhyo5_2Kingaku1x1
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku1x1.Appearance = Appearance72
        Me.lblFhyo5_2Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku1x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku1x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku1x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku1x1.Location = New System.Drawing.Point(2, 189)
        Me.lblFhyo5_2Kingaku1x1.Name = "lblFhyo5_2Kingaku1x1"
        Me.lblFhyo5_2Kingaku1x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku1x1.TabIndex = 9
        Me.lblFhyo5_2Kingaku1x1.Text = "課税標準額に"
        '
        'lblFhyo5_2Kingaku1No
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku1No.Appearance = Appearance73
        Me.lblFhyo5_2Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku1No.Location = New System.Drawing.Point(158, 188)
        Me.lblFhyo5_2Kingaku1No.Name = "lblFhyo5_2Kingaku1No"
        Me.lblFhyo5_2Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_2Kingaku1No.TabIndex = 11
        Me.lblFhyo5_2Kingaku1No.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top_Left_Right_Bottom
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 187)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom_Right
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 228)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblInput1KbnX2
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblInput1KbnX2.Appearance = Appearance74
        Me.lblInput1KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnX2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput1KbnX2.Name = "lblInput1KbnX2"
        Me.lblInput1KbnX2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput1KbnX2.TabIndex = 8
        Me.lblInput1KbnX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput1KbnX1
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnX1.Appearance = Appearance75
        Me.lblInput1KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnX1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput1KbnX1.Name = "lblInput1KbnX1"
        Me.lblInput1KbnX1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput1KbnX1.TabIndex = 7
        Me.lblInput1KbnX1.Text = "旧税率分小計 Ｘ"
        '
        'lblInput1KbnC2
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblInput1KbnC2.Appearance = Appearance76
        Me.lblInput1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnC2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput1KbnC2.Name = "lblInput1KbnC2"
        Me.lblInput1KbnC2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnC2.TabIndex = 6
        Me.lblInput1KbnC2.Text = "Ｃ"
        '
        'lblInput1KbnC1
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnC1.Appearance = Appearance77
        Me.lblInput1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput1KbnC1.Name = "lblInput1KbnC1"
        Me.lblInput1KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnC1.TabIndex = 5
        Me.lblInput1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput1KbnB2
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblInput1KbnB2.Appearance = Appearance78
        Me.lblInput1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput1KbnB2.Name = "lblInput1KbnB2"
        Me.lblInput1KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnB2.TabIndex = 4
        Me.lblInput1KbnB2.Text = "Ｂ"
        '
        'lblInput1KbnB1
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnB1.Appearance = Appearance79
        Me.lblInput1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput1KbnB1.Name = "lblInput1KbnB1"
        Me.lblInput1KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnB1.TabIndex = 3
        Me.lblInput1KbnB1.Text = "税率４％適用分"
        '
        'lblInput1KbnA2
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblInput1KbnA2.Appearance = Appearance80
        Me.lblInput1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput1KbnA2.Name = "lblInput1KbnA2"
        Me.lblInput1KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnA2.TabIndex = 2
        Me.lblInput1KbnA2.Text = "Ａ"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top_Left_Right_Bottom
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top_Left_Right_Bottom
        Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'lblInput1KbnA1
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnA1.Appearance = Appearance81
        Me.lblInput1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput1KbnA1.Name = "lblInput1KbnA1"
        Me.lblInput1KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnA1.TabIndex = 1
        Me.lblInput1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top_Left_Right_Bottom
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'lblInput1Komoku
        '
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblInput1Komoku.Appearance = Appearance82
        Me.lblInput1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
