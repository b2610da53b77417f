Partial Public Class frmShzVR060KazeiShiire
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード  - 開始ポイント "


    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlInput6.Controls.Add(Me.pnlKazeiShiireKaribarai11)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiShiireKaribarai12)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireZeikomi11)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireKingaku11)
        Me.pnlInput6.Controls.Add(Me.lblHeaderShohizei6x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku14No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku14)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine75)
        Me.pnlInput6.Location = New System.Drawing.Point(0, 760)
        Me.pnlInput6.Name = "pnlInput6"
        Me.pnlInput6.Size = New System.Drawing.Size(1132, 377)
        Me.pnlInput6.TabIndex = 5
        '
        'lblKazeiShiireKingaku14x3
        '
        Me.lblKazeiShiireKingaku14x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14x3.JustifyFull = True
        Me.lblKazeiShiireKingaku14x3.Location = New System.Drawing.Point(577, 338)
        Me.lblKazeiShiireKingaku14x3.Name = "lblKazeiShiireKingaku14x3"
        Me.lblKazeiShiireKingaku14x3.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku14x3.TabIndex = 2048
        Me.lblKazeiShiireKingaku14x3.Text = "係る仮払消費税等の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku14x2
        '
        Me.lblKazeiShiireKingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14x2.JustifyFull = True
        Me.lblKazeiShiireKingaku14x2.Location = New System.Drawing.Point(577, 321)
        Me.lblKazeiShiireKingaku14x2.Name = "lblKazeiShiireKingaku14x2"
        Me.lblKazeiShiireKingaku14x2.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku14x2.TabIndex = 2046
        Me.lblKazeiShiireKingaku14x2.Text = "7.8%適用分欄の金額に輸入取引以外の取引に"
        '
        'lblKazeiShiireKingaku14x1
        '
        Me.lblKazeiShiireKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14x1.JustifyFull = True
        Me.lblKazeiShiireKingaku14x1.JustifyPaddingLeft = 16
        Me.lblKazeiShiireKingaku14x1.Location = New System.Drawing.Point(577, 304)
        Me.lblKazeiShiireKingaku14x1.Name = "lblKazeiShiireKingaku14x1"
        Me.lblKazeiShiireKingaku14x1.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku14x1.TabIndex = 2047
        Me.lblKazeiShiireKingaku14x1.Text = "　税抜経理方式によっている場合、⑩標準税率"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine71.Location = New System.Drawing.Point(566, 225)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1132, 1)
        Me.JalnorexLine71.TabIndex = 2036
        Me.JalnorexLine71.TabStop = False
        '
        'lblKazeiShiireKingaku13x3
        '
        Me.lblKazeiShiireKingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13x3.JustifyFull = True
        Me.lblKazeiShiireKingaku13x3.Location = New System.Drawing.Point(577, 186)
        Me.lblKazeiShiireKingaku13x3.Name = "lblKazeiShiireKingaku13x3"
        Me.lblKazeiShiireKingaku13x3.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku13x3.TabIndex = 2045
        Me.lblKazeiShiireKingaku13x3.Text = "係る仮払消費税等の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku13x2
        '
        Me.lblKazeiShiireKingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13x2.JustifyFull = True
        Me.lblKazeiShiireKingaku13x2.Location = New System.Drawing.Point(577, 169)
        Me.lblKazeiShiireKingaku13x2.Name = "lblKazeiShiireKingaku13x2"
        Me.lblKazeiShiireKingaku13x2.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku13x2.TabIndex = 2043
        Me.lblKazeiShiireKingaku13x2.Text = "6.24%適用分欄の金額に輸入取引以外の取引に"
        '
        'lblKazeiShiireKingaku13x1
        '
        Me.lblKazeiShiireKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13x1.JustifyFull = True
        Me.lblKazeiShiireKingaku13x1.JustifyPaddingLeft = 16
        Me.lblKazeiShiireKingaku13x1.Location = New System.Drawing.Point(577, 152)
        Me.lblKazeiShiireKingaku13x1.Name = "lblKazeiShiireKingaku13x1"
        Me.lblKazeiShiireKingaku13x1.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku13x1.TabIndex = 2044
        Me.lblKazeiShiireKingaku13x1.Text = "　税抜経理方式によっている場合、⑩軽減税率"
        '
        'lblKazeiShiireZeikomi14
        '
        Me.lblKazeiShiireZeikomi14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi14.Location = New System.Drawing.Point(724, 274)
        Me.lblKazeiShiireZeikomi14.Name = "lblKazeiShiireZeikomi14"
        Me.lblKazeiShiireZeikomi14.Size = New System.Drawing.Size(183, 14)
        Me.lblKazeiShiireZeikomi14.TabIndex = 2042
        Me.lblKazeiShiireZeikomi14.Text = "円 Ｘ 7.8 / 110 × 80%"
        '
        'lblKazeiShiireZeikomi13
        '
        Me.lblKazeiShiireZeikomi13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi13.Location = New System.Drawing.Point(724, 121)
        Me.lblKazeiShiireZeikomi13.Name = "lblKazeiShiireZeikomi13"
        Me.lblKazeiShiireZeikomi13.Size = New System.Drawing.Size(183, 14)
        Me.lblKazeiShiireZeikomi13.TabIndex = 2041
        Me.lblKazeiShiireZeikomi13.Text = "円 Ｘ 6.24 / 108 × 80%"
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine72.Location = New System.Drawing.Point(935, 73)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(1, 305)
        Me.JalnorexLine72.TabIndex = 2040
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine73.Location = New System.Drawing.Point(914, 73)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(1, 305)
        Me.JalnorexLine73.TabIndex = 2039
        Me.JalnorexLine73.TabStop = False
        '
        'txtKazeiShiireKingaku14
        '
        Me.txtKazeiShiireKingaku14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku14.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceToCustomValue
        Me.txtKazeiShiireKingaku14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku14.Location = New System.Drawing.Point(964, 289)
        Me.txtKazeiShiireKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku14.Name = "txtKazeiShiireKingaku14"
        Me.txtKazeiShiireKingaku14.ReadOnly = True
        Me.txtKazeiShiireKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku14.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku14.TabIndex = 62
        Me.txtKazeiShiireKingaku14.TabStop = False
        Me.txtKazeiShiireKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireZeikomi14
        '
        Me.txtKazeiShiireZeikomi14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireZeikomi14.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceToCustomValue
        Me.txtKazeiShiireZeikomi14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi14.Location = New System.Drawing.Point(582, 269)
        Me.txtKazeiShiireZeikomi14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireZeikomi14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireZeikomi14.Name = "txtKazeiShiireZeikomi14"
        Me.txtKazeiShiireZeikomi14.ReadOnly = True
        Me.txtKazeiShiireZeikomi14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireZeikomi14.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireZeikomi14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi14.TabIndex = 61
        Me.txtKazeiShiireZeikomi14.TabStop = False
        Me.txtKazeiShiireZeikomi14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlKazeiShiireKaribarai13
        '
        Me.pnlKazeiShiireKaribarai13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai13.Controls.Add(Me.txtKazeiShiireKaribarai13)
        Me.pnlKazeiShiireKaribarai13.Controls.Add(Me.lblKazeiShiireKaribarai13)
        Me.pnlKazeiShiireKaribarai13.Location = New System.Drawing.Point(570, 78)
        Me.pnlKazeiShiireKaribarai13.Name = "pnlKazeiShiireKaribarai13"
        Me.pnlKazeiShiireKaribarai13.Size = New System.Drawing.Size(338, 35)
        Me.pnlKazeiShiireKaribarai13.TabIndex = 57
        '
        'txtKazeiShiireKaribarai13
        '
        Me.txtKazeiShiireKaribarai13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai13.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceToCustomValue
        Me.txtKazeiShiireKaribarai13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai13.Location = New System.Drawing.Point(194, 4)
        Me.txtKazeiShiireKaribarai13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai13.Name = "txtKazeiShiireKaribarai13"
        Me.txtKazeiShiireKaribarai13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKaribarai13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKaribarai13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai13.TabIndex = 57
        Me.txtKazeiShiireKaribarai13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai13.Value = Nothing
        '
        'lblKazeiShiireKaribarai13
        '
        appearance1.TextHAlignAsString = "Right"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKaribarai13.Appearance = appearance1
        Me.lblKazeiShiireKaribarai13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai13.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiShiireKaribarai13.Name = "lblKazeiShiireKaribarai13"
        Me.lblKazeiShiireKaribarai13.Size = New System.Drawing.Size(192, 32)
        Me.lblKazeiShiireKaribarai13.TabIndex = 537
        Me.lblKazeiShiireKaribarai13.Text = "軽減税率8％分の仮払消費税等"
        '
        'pnlKazeiShiireKaribarai14
        '
        Me.pnlKazeiShiireKaribarai14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai14.Controls.Add(Me.lblKazeiShiireKaribarai14)
        Me.pnlKazeiShiireKaribarai14.Controls.Add(Me.txtKazeiShiireKaribarai14)
        Me.pnlKazeiShiireKaribarai14.Location = New System.Drawing.Point(570, 229)
        Me.pnlKazeiShiireKaribarai14.Name = "pnlKazeiShiireKaribarai14"
        Me.pnlKazeiShiireKaribarai14.Size = New System.Drawing.Size(338, 35)
        Me.pnlKazeiShiireKaribarai14.TabIndex = 60
        '
        'lblKazeiShiireKaribarai14
        '
        appearance2.TextHAlignAsString = "Right"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKaribarai14.Appearance = appearance2
        Me.lblKazeiShiireKaribarai14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai14.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiShiireKaribarai14.Name = "lblKazeiShiireKaribarai14"
        Me.lblKazeiShiireKaribarai14.Size = New System.Drawing.Size(192, 32)
        Me.lblKazeiShiireKaribarai14.TabIndex = 539
        Me.lblKazeiShiireKaribarai14.Text = "10％分の仮払消費税等"
        '
        'txtKazeiShiireKaribarai14
        '
        Me.txtKazeiShiireKaribarai14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai14.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceToCustomValue
        Me.txtKazeiShiireKaribarai14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai14.Location = New System.Drawing.Point(194, 4)
        Me.txtKazeiShiireKaribarai14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai14.Name = "txtKazeiShiireKaribarai14"
        Me.txtKazeiShiireKaribarai14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKaribarai14.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKaribarai14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai14.TabIndex = 59
        Me.txtKazeiShiireKaribarai14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKaribarai14.Value = Nothing
        '
        'txtKazeiShiireZeikomi13
        '
        Me.txtKazeiShiireZeikomi13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireZeikomi13.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceToCustomValue
        Me.txtKazeiShiireZeikomi13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi13.Location = New System.Drawing.Point(582, 117)
        Me.txtKazeiShiireZeikomi13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireZeikomi13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireZeikomi13.Name = "txtKazeiShiireZeikomi13"
        Me.txtKazeiShiireZeikomi13.ReadOnly = True
        Me.txtKazeiShiireZeikomi13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireZeikomi13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireZeikomi13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi13.TabIndex = 58
        Me.txtKazeiShiireZeikomi13.TabStop = False
        Me.txtKazeiShiireZeikomi13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireZeikomi13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku13
        '
        Me.txtKazeiShiireKingaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceToCustomValue
        Me.txtKazeiShiireKingaku13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13.Location = New System.Drawing.Point(964, 137)
        Me.txtKazeiShiireKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku13.Name = "txtKazeiShiireKingaku13"
        Me.txtKazeiShiireKingaku13.ReadOnly = True
        Me.txtKazeiShiireKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.TabIndex = 59
        Me.txtKazeiShiireKingaku13.TabStop = False
        Me.txtKazeiShiireKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku13
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13.Appearance = appearance3
        Me.lblKazeiShiireKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiShiireKingaku13.Location = New System.Drawing.Point(938, 77)
        Me.lblKazeiShiireKingaku13.Name = "lblKazeiShiireKingaku13"
        Me.lblKazeiShiireKingaku13.Size = New System.Drawing.Size(191, 32)
        Me.lblKazeiShiireKingaku13.TabIndex = 2035
        Me.lblKazeiShiireKingaku13.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(936, 74)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(195, 152)
        Me.JalnorexLine74.TabIndex = 2049
        Me.JalnorexLine74.TabStop = False
        '
        'lblHeaderShohizei6x1
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHeaderShohizei6x1.Appearance = appearance4
        Me.lblHeaderShohizei6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShohizei6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShohizei6x1.Location = New System.Drawing.Point(2, 43)
        Me.lblHeaderShohizei6x1.Name = "lblHeaderShohizei6x1"
        Me.lblHeaderShohizei6x1.Size = New System.Drawing.Size(563, 30)
        Me.lblHeaderShohizei6x1.TabIndex = 2024
        Me.lblHeaderShohizei6x1.Text = "課税仕入高"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine68.LineWidth = 2
        Me.JalnorexLine68.Location = New System.Drawing.Point(565, 41)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(2, 336)
        Me.JalnorexLine68.TabIndex = 2015
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine40.TabIndex = 1801
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine22.TabIndex = 1908
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine160.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine160.LineWidth = 2
        Me.JalnorexLine160.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(1130, 2)
        Me.JalnorexLine160.TabIndex = 1878
        Me.JalnorexLine160.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(1130, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 375)
        Me.JalnorexLine46.TabIndex = 2014
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiShiireKingaku12x3
        '
        Me.lblKazeiShiireKingaku12x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12x3.JustifyFull = True
        Me.lblKazeiShiireKingaku12x3.Location = New System.Drawing.Point(12, 338)
        Me.lblKazeiShiireKingaku12x3.Name = "lblKazeiShiireKingaku12x3"
        Me.lblKazeiShiireKingaku12x3.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku12x3.TabIndex = 2013
        Me.lblKazeiShiireKingaku12x3.Text = "係る仮払消費税等の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku12x2
        '
        Me.lblKazeiShiireKingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12x2.JustifyFull = True
        Me.lblKazeiShiireKingaku12x2.Location = New System.Drawing.Point(12, 321)
        Me.lblKazeiShiireKingaku12x2.Name = "lblKazeiShiireKingaku12x2"
        Me.lblKazeiShiireKingaku12x2.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku12x2.TabIndex = 2011
        Me.lblKazeiShiireKingaku12x2.Text = "7.8%適用分欄の金額に輸入取引以外の取引に"
        '
        'lblKazeiShiireKingaku12x1
        '
        Me.lblKazeiShiireKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12x1.JustifyFull = True
        Me.lblKazeiShiireKingaku12x1.JustifyPaddingLeft = 16
        Me.lblKazeiShiireKingaku12x1.Location = New System.Drawing.Point(12, 304)
        Me.lblKazeiShiireKingaku12x1.Name = "lblKazeiShiireKingaku12x1"
        Me.lblKazeiShiireKingaku12x1.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku12x1.TabIndex = 2012
        Me.lblKazeiShiireKingaku12x1.Text = "　税抜経理方式によっている場合、⑩標準税率"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 225)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1132, 1)
        Me.JalnorexLine43.TabIndex = 1801
        Me.JalnorexLine43.TabStop = False
        '
        'lblKazeiShiireKingaku11x3
        '
        Me.lblKazeiShiireKingaku11x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11x3.JustifyFull = True
        Me.lblKazeiShiireKingaku11x3.Location = New System.Drawing.Point(12, 186)
        Me.lblKazeiShiireKingaku11x3.Name = "lblKazeiShiireKingaku11x3"
        Me.lblKazeiShiireKingaku11x3.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku11x3.TabIndex = 2010
        Me.lblKazeiShiireKingaku11x3.Text = "係る仮払消費税等の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku11x2
        '
        Me.lblKazeiShiireKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11x2.JustifyFull = True
        Me.lblKazeiShiireKingaku11x2.Location = New System.Drawing.Point(12, 169)
        Me.lblKazeiShiireKingaku11x2.Name = "lblKazeiShiireKingaku11x2"
        Me.lblKazeiShiireKingaku11x2.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku11x2.TabIndex = 2008
        Me.lblKazeiShiireKingaku11x2.Text = "6.24%適用分欄の金額に輸入取引以外の取引に"
        '
        'lblKazeiShiireKingaku11x1
        '
        Me.lblKazeiShiireKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11x1.JustifyFull = True
        Me.lblKazeiShiireKingaku11x1.JustifyPaddingLeft = 16
        Me.lblKazeiShiireKingaku11x1.Location = New System.Drawing.Point(12, 152)
        Me.lblKazeiShiireKingaku11x1.Name = "lblKazeiShiireKingaku11x1"
        Me.lblKazeiShiireKingaku11x1.Size = New System.Drawing.Size(327, 18)
        Me.lblKazeiShiireKingaku11x1.TabIndex = 2009
        Me.lblKazeiShiireKingaku11x1.Text = "　税抜経理方式によっている場合、⑩軽減税率"

    End Sub

#End Region

End Class
