Partial Class frmShz10PerFuhyo42
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtFhyo4_2Kingaku1_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1_1A.Name = "txtFhyo4_2Kingaku1_1A"
        Me.txtFhyo4_2Kingaku1_1A.ReadOnly = True
        Me.txtFhyo4_2Kingaku1_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku1_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1A.TabIndex = 4
        Me.txtFhyo4_2Kingaku1_1A.TabStop = False
        Me.txtFhyo4_2Kingaku1_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku1_1A.Value = Nothing
        '
        'txtFhyo4_2Kingaku13C
        '
        Me.txtFhyo4_2Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku13C.Location = New System.Drawing.Point(503, 567)
        Me.txtFhyo4_2Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku13C.Name = "txtFhyo4_2Kingaku13C"
        Me.txtFhyo4_2Kingaku13C.ReadOnly = True
        Me.txtFhyo4_2Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku13C.TabIndex = 47
        Me.txtFhyo4_2Kingaku13C.TabStop = False
        Me.txtFhyo4_2Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku13C.Value = Nothing
        '
        'txtFhyo4_2Kingaku13B
        '
        Me.txtFhyo4_2Kingaku13B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku13B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku13B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku13B.Location = New System.Drawing.Point(342, 567)
        Me.txtFhyo4_2Kingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku13B.Name = "txtFhyo4_2Kingaku13B"
        Me.txtFhyo4_2Kingaku13B.ReadOnly = True
        Me.txtFhyo4_2Kingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku13B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku13B.TabIndex = 46
        Me.txtFhyo4_2Kingaku13B.TabStop = False
        Me.txtFhyo4_2Kingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku13B.Value = Nothing
        '
        'lblFhyo4_2Kingaku13x2
        '
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku13x2.Appearance = Appearance138
        Me.lblFhyo4_2Kingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku13x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku13x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku13x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku13x2.Location = New System.Drawing.Point(2, 571)
        Me.lblFhyo4_2Kingaku13x2.Name = "lblFhyo4_2Kingaku13x2"
        Me.lblFhyo4_2Kingaku13x2.Size = New System.Drawing.Size(155, 16)
        Me.lblFhyo4_2Kingaku13x2.TabIndex = 918
        Me.lblFhyo4_2Kingaku13x2.Text = "課税標準となる消費税額"
        '
        'txtFhyo4_2Kingaku1_1X
        '
        Me.txtFhyo4_2Kingaku1_1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1_1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1_1X.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku1_1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1_1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_2Kingaku1_1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku1_1X.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_2Kingaku1_1X.Location = New System.Drawing.Point(664, 70)
        Me.txtFhyo4_2Kingaku1_1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1_1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1_1X.Name = "txtFhyo4_2Kingaku1_1X"
        Me.txtFhyo4_2Kingaku1_1X.ReadOnly = True
        Me.txtFhyo4_2Kingaku1_1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku1_1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1_1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1X.TabIndex = 7
        Me.txtFhyo4_2Kingaku1_1X.TabStop = False
        Me.txtFhyo4_2Kingaku1_1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku1_1X.Value = Nothing
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 102)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine54.TabIndex = 874
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblFhyo4_2Kingaku1_1x2
        '
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku1_1x2.Appearance = Appearance141
        Me.lblFhyo4_2Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1_1x2.Location = New System.Drawing.Point(2, 83)
        Me.lblFhyo4_2Kingaku1_1x2.Name = "lblFhyo4_2Kingaku1_1x2"
        Me.lblFhyo4_2Kingaku1_1x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku1_1x2.TabIndex = 912
        Me.lblFhyo4_2Kingaku1_1x2.Text = "の対価の額"
        '
        'lblFhyo4_2Kingaku1_1x1
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku1_1x1.Appearance = Appearance140
        Me.lblFhyo4_2Kingaku1_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1_1x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku1_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1_1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1_1x1.Location = New System.Drawing.Point(2, 63)
        Me.lblFhyo4_2Kingaku1_1x1.Name = "lblFhyo4_2Kingaku1_1x1"
        Me.lblFhyo4_2Kingaku1_1x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku1_1x1.TabIndex = 911
        Me.lblFhyo4_2Kingaku1_1x1.Text = "課税資産の譲渡等"
        '
        'lblFhyo4_2Kingaku1_1No
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1_1No.Appearance = Appearance139
        Me.lblFhyo4_2Kingaku1_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1_1No.Location = New System.Drawing.Point(158, 63)
        Me.lblFhyo4_2Kingaku1_1No.Name = "lblFhyo4_2Kingaku1_1No"
        Me.lblFhyo4_2Kingaku1_1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku1_1No.TabIndex = 910
        Me.lblFhyo4_2Kingaku1_1No.Text = "①❘1"
        '
        'txtFhyo4_2Kingaku2C
        '
        Me.txtFhyo4_2Kingaku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku2C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2C.Location = New System.Drawing.Point(503, 110)
        Me.txtFhyo4_2Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku2C.Name = "txtFhyo4_2Kingaku2C"
        Me.txtFhyo4_2Kingaku2C.ReadOnly = True
        Me.txtFhyo4_2Kingaku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2C.TabIndex = 10
        Me.txtFhyo4_2Kingaku2C.TabStop = False
        Me.txtFhyo4_2Kingaku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku2C.Value = Nothing
        '
        'txtFhyo4_2Kingaku2B
        '
        Me.txtFhyo4_2Kingaku2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku2B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2B.Location = New System.Drawing.Point(342, 110)
        Me.txtFhyo4_2Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku2B.Name = "txtFhyo4_2Kingaku2B"
        Me.txtFhyo4_2Kingaku2B.ReadOnly = True
        Me.txtFhyo4_2Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2B.TabIndex = 9
        Me.txtFhyo4_2Kingaku2B.TabStop = False
        Me.txtFhyo4_2Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku2B.Value = Nothing
        '
        'txtFhyo4_2Kingaku2A
        '
        Me.txtFhyo4_2Kingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku2A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku2A.Location = New System.Drawing.Point(181, 110)
        Me.txtFhyo4_2Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku2A.Name = "txtFhyo4_2Kingaku2A"
        Me.txtFhyo4_2Kingaku2A.ReadOnly = True
        Me.txtFhyo4_2Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku2A.TabIndex = 8
        Me.txtFhyo4_2Kingaku2A.TabStop = False
        Me.txtFhyo4_2Kingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku2A.Value = Nothing
        '
        'txtFhyo4_2Kingaku1C
        '
        Me.txtFhyo4_2Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1C.Location = New System.Drawing.Point(503, 37)
        Me.txtFhyo4_2Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1C.Name = "txtFhyo4_2Kingaku1C"
        Me.txtFhyo4_2Kingaku1C.ReadOnly = True
        Me.txtFhyo4_2Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku1C.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_2Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1C.TabIndex = 2
        Me.txtFhyo4_2Kingaku1C.TabStop = False
        Me.txtFhyo4_2Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku1C.Value = Nothing
        '
        'txtFhyo4_2Kingaku1B
        '
        Me.txtFhyo4_2Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku1B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1B.Location = New System.Drawing.Point(342, 37)
        Me.txtFhyo4_2Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1B.Name = "txtFhyo4_2Kingaku1B"
        Me.txtFhyo4_2Kingaku1B.ReadOnly = True
        Me.txtFhyo4_2Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku1B.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_2Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1B.TabIndex = 1
        Me.txtFhyo4_2Kingaku1B.TabStop = False
        Me.txtFhyo4_2Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku1B.Value = Nothing
        '
        'txtFhyo4_2Kingaku1A
        '
        Me.txtFhyo4_2Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty
        Me.txtFhyo4_2Kingaku1A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_2Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1A.Location = New System.Drawing.Point(181, 37)
        Me.txtFhyo4_2Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1A.Name = "txtFhyo4_2Kingaku1A"
        Me.txtFhyo4_2Kingaku1A.ReadOnly = True
        Me.txtFhyo4_2Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo4_2Kingaku1A.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo4_2Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1A.TabIndex = 0
        Me.txtFhyo4_2Kingaku1A.TabStop = False
        Me.txtFhyo4_2Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku1A.Value = Nothing
        '
        'lblDescription
        '
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblDescription.Appearance = Appearance142
        Me.lblDescription.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDescription.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription.JustifyPaddingLeft = 1
        Me.lblDescription.JustifyPaddingRight = 1
        Me.lblDescription.Location = New System.Drawing.Point(2, 2)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(814, 20)
        Me.lblDescription.TabIndex = 873
        Me.lblDescription.Text = "「①課税標準額」、「①－１課税資産の譲渡等の対価の額」、「②消費税額」は【付表５－２】画面で入力してください。"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 22)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 872
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(499, 22)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 646)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 554)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 512)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 472)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine21.TabIndex = 94
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 390)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine19.TabIndex = 92
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(47, 308)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine17.TabIndex = 80
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(47, 226)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine14.TabIndex = 74
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 144)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        '
        'txtFhyo4_2Kingaku3C
        '
        Me.txtFhyo4_2Kingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullIfEmpty

    End Sub


End Class
