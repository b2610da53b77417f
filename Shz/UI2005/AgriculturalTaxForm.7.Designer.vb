Partial Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblNosanButsuIgaiTanaoroshidaka2
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance1.TextVAlignAsString = "Top"
        Me.lblNosanButsuIgaiTanaoroshidaka2.Appearance = Appearance1
        Me.lblNosanButsuIgaiTanaoroshidaka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanButsuIgaiTanaoroshidaka2.JustifyFull = True
        Me.lblNosanButsuIgaiTanaoroshidaka2.JustifyPaddingLeft = 2
        Me.lblNosanButsuIgaiTanaoroshidaka2.JustifyPaddingRight = 16
        Me.lblNosanButsuIgaiTanaoroshidaka2.Location = New System.Drawing.Point(28, 1486)
        Me.lblNosanButsuIgaiTanaoroshidaka2.Name = "lblNosanButsuIgaiTanaoroshidaka2"
        Me.lblNosanButsuIgaiTanaoroshidaka2.Size = New System.Drawing.Size(83, 40)
        Me.lblNosanButsuIgaiTanaoroshidaka2.TabIndex = 1252
        Me.lblNosanButsuIgaiTanaoroshidaka2.Text = "の棚卸高"
        '
        'lblNosanButsuIgaiTanaoroshidaka1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblNosanButsuIgaiTanaoroshidaka1.Appearance = Appearance2
        Me.lblNosanButsuIgaiTanaoroshidaka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanButsuIgaiTanaoroshidaka1.JustifyFull = True
        Me.lblNosanButsuIgaiTanaoroshidaka1.JustifyPaddingLeft = 2
        Me.lblNosanButsuIgaiTanaoroshidaka1.JustifyPaddingRight = 2
        Me.lblNosanButsuIgaiTanaoroshidaka1.Location = New System.Drawing.Point(28, 1445)
        Me.lblNosanButsuIgaiTanaoroshidaka1.Name = "lblNosanButsuIgaiTanaoroshidaka1"
        Me.lblNosanButsuIgaiTanaoroshidaka1.Size = New System.Drawing.Size(83, 40)
        Me.lblNosanButsuIgaiTanaoroshidaka1.TabIndex = 1251
        Me.lblNosanButsuIgaiTanaoroshidaka1.Text = "農産物以外"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = CType(2, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine59.Location = New System.Drawing.Point(111, 1444)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine59.TabIndex = 1250
        Me.JalnorexLine59.TabStop = False
        '
        'txtNogyoKazei31E
        '
        Me.txtNogyoKazei31E.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei31E.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31E.Location = New System.Drawing.Point(748, 1412)
        Me.txtNogyoKazei31E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31E.Name = "txtNogyoKazei31E"
        Me.txtNogyoKazei31E.ReadOnly = True
        Me.txtNogyoKazei31E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei31E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31E.TabIndex = 160
        Me.txtNogyoKazei31E.TabStop = False
        Me.txtNogyoKazei31E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei31E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei31E.Value = Nothing
        '
        'txtNogyoKazei31D
        '
        Me.txtNogyoKazei31D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei31D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31D.Location = New System.Drawing.Point(606, 1412)
        Me.txtNogyoKazei31D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31D.Name = "txtNogyoKazei31D"
        Me.txtNogyoKazei31D.ReadOnly = True
        Me.txtNogyoKazei31D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei31D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei31D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31D.TabIndex = 159
        Me.txtNogyoKazei31D.TabStop = False
        Me.txtNogyoKazei31D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei31D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei31D.Value = Nothing
        '
        'txtNogyoKazei31B
        '
        Me.txtNogyoKazei31B.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei31B.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31B.Location = New System.Drawing.Point(319, 1412)
        Me.txtNogyoKazei31B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31B.Name = "txtNogyoKazei31B"
        Me.txtNogyoKazei31B.ReadOnly = True
        Me.txtNogyoKazei31B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei31B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31B.TabIndex = 157
        Me.txtNogyoKazei31B.TabStop = False
        Me.txtNogyoKazei31B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei31B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei31B.Value = Nothing
        '
        'txtNogyoKazei31A
        '
        Me.txtNogyoKazei31A.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei31A.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei31A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31A.Location = New System.Drawing.Point(176, 1412)
        Me.txtNogyoKazei31A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31A.Name = "txtNogyoKazei31A"
        Me.txtNogyoKazei31A.ReadOnly = True
        Me.txtNogyoKazei31A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei31A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31A.TabIndex = 156
        Me.txtNogyoKazei31A.TabStop = False
        Me.txtNogyoKazei31A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei31A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei31A.Value = Nothing
        '
        'lblNogyoKazei30x1
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei30x1.Appearance = Appearance3
        Me.lblNogyoKazei30x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei30x1.JustifyFull = True
        Me.lblNogyoKazei30x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei30x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei30x1.Location = New System.Drawing.Point(28, 1363)
        Me.lblNogyoKazei30x1.Name = "lblNogyoKazei30x1"
        Me.lblNogyoKazei30x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei30x1.TabIndex = 1245
        Me.lblNogyoKazei30x1.Text = "雑費"
        '
        'lblNogyoKazei26x1
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei26x1.Appearance = Appearance4
        Me.lblNogyoKazei26x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei26x1.JustifyFull = True
        Me.lblNogyoKazei26x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei26x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei26x1.Location = New System.Drawing.Point(28, 1199)
        Me.lblNogyoKazei26x1.Name = "lblNogyoKazei26x1"
        Me.lblNogyoKazei26x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei26x1.TabIndex = 1244
        Me.lblNogyoKazei26x1.Text = "貸倒金"
        '
        'lblNogyoKazei25x1
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei25x1.Appearance = Appearance5
        Me.lblNogyoKazei25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei25x1.JustifyFull = True
        Me.lblNogyoKazei25x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei25x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei25x1.Location = New System.Drawing.Point(28, 1158)
        Me.lblNogyoKazei25x1.Name = "lblNogyoKazei25x1"
        Me.lblNogyoKazei25x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei25x1.TabIndex = 1243
        Me.lblNogyoKazei25x1.Text = "土地改良費"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine57.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine57.Location = New System.Drawing.Point(746, 1199)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine57.TabIndex = 1242
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine56.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine56.Location = New System.Drawing.Point(604, 1199)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine56.TabIndex = 1241
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine54.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine54.Location = New System.Drawing.Point(460, 1199)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine54.TabIndex = 1240
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine26.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine26.Location = New System.Drawing.Point(746, 912)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine26.TabIndex = 1239
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine25.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine25.Location = New System.Drawing.Point(604, 912)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine25.TabIndex = 1238
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine24.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine24.Location = New System.Drawing.Point(460, 912)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine24.TabIndex = 1237
        Me.JalnorexLine24.TabStop = False
        '
        'txtNogyoKazei18E
        '
        Me.txtNogyoKazei18E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei18E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18E.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtNogyoKazei18E.Location = New System.Drawing.Point(748, 879)
        Me.txtNogyoKazei18E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18E.Name = "txtNogyoKazei18E"
        Me.txtNogyoKazei18E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei18E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei18E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18E.TabIndex = 95
        Me.txtNogyoKazei18E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei18E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei18E.Value = Nothing
        '
        'txtNogyoKazei18D
        '
        Me.txtNogyoKazei18D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei18D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18D.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtNogyoKazei18D.Location = New System.Drawing.Point(606, 879)
        Me.txtNogyoKazei18D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18D.Name = "txtNogyoKazei18D"
        Me.txtNogyoKazei18D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei18D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei18D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18D.TabIndex = 94
        Me.txtNogyoKazei18D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei18D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei18D.Value = Nothing
        '
        'txtNogyoKazei17B
        '
        Me.txtNogyoKazei17B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei17B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17B.Location = New System.Drawing.Point(319, 838)
        Me.txtNogyoKazei17B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17B.Name = "txtNogyoKazei17B"
        Me.txtNogyoKazei17B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei17B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17B.TabIndex = 87
        Me.txtNogyoKazei17B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei17B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei17B.Value = Nothing
        '
        'txtNogyoKazei15E
        '
        Me.txtNogyoKazei15E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei15E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15E.Location = New System.Drawing.Point(748, 756)
        Me.txtNogyoKazei15E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15E.Name = "txtNogyoKazei15E"
        Me.txtNogyoKazei15E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei15E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei15E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15E.TabIndex = 79
        Me.txtNogyoKazei15E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei15E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei15E.Value = Nothing
        '
        'txtNogyoKazei15D
        '
        Me.txtNogyoKazei15D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei15D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15D.Location = New System.Drawing.Point(606, 756)
        Me.txtNogyoKazei15D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15D.Name = "txtNogyoKazei15D"
        Me.txtNogyoKazei15D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei15D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei15D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15D.TabIndex = 78
        Me.txtNogyoKazei15D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei15D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei15D.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine23.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine23.Location = New System.Drawing.Point(317, 707)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine23.TabIndex = 1231
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine22.LineType = CType(8, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine22.Location = New System.Drawing.Point(317, 666)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine22.TabIndex = 1230
        Me.JalnorexLine22.TabStop = False
        '
        'txtNogyoKazei10B
        '
        Me.txtNogyoKazei10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei10B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei10B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei10B.Location = New System.Drawing.Point(319, 551)
        Me.txtNogyoKazei10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei10B.Name = "txtNogyoKazei10B"
        Me.txtNogyoKazei10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei10B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei10B.TabIndex = 49
        Me.txtNogyoKazei10B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei10B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei10B.Value = Nothing
        '
        'txtNogyoKazei6A
        '
        Me.txtNogyoKazei6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei6A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei6A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei6A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei6A.Location = New System.Drawing.Point(176, 386)
        Me.txtNogyoKazei6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei6A.Name = "txtNogyoKazei6A"
        Me.txtNogyoKazei6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei6A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei6A.TabIndex = 34
        Me.txtNogyoKazei6A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei6A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei6A.Value = Nothing
        '
        'txtNogyoKazei4E
        '
        Me.txtNogyoKazei4E.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNogyoKazei4E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
