Partial Public Class frmShz10PerT05x03x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim IngaiLine49 As System.Drawing.Point
        Dim appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim IngaiLine50 As System.Drawing.Point
        '
        'txtKingaku2_2
        '
        Me.txtKingaku2_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku2_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku2_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_2.Location = New System.Drawing.Point(584, 157)
        Me.txtKingaku2_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku2_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku2_2.Name = "txtKingaku2_2"
        Me.txtKingaku2_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku2_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku2_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_2.TabIndex = 16
        Me.txtKingaku2_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku2_2.Value = Nothing
        '
        'txtKingaku2_1
        '
        Me.txtKingaku2_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku2_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku2_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_1.Location = New System.Drawing.Point(405, 157)
        Me.txtKingaku2_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku2_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku2_1.Name = "txtKingaku2_1"
        Me.txtKingaku2_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku2_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku2_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_1.TabIndex = 7
        Me.txtKingaku2_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku2_1.Value = Nothing
        '
        'lblKingaku1_2Yen
        '
        Me.lblKingaku1_2Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1_2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1_2Yen.Location = New System.Drawing.Point(730, 64)
        Me.lblKingaku1_2Yen.Name = "lblKingaku1_2Yen"
        Me.lblKingaku1_2Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku1_2Yen.TabIndex = 2019
        Me.lblKingaku1_2Yen.Text = "円"
        '
        'txtKingaku1_2
        '
        Me.txtKingaku1_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku1_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku1_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku1_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku1_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku1_2.Location = New System.Drawing.Point(584, 84)
        Me.txtKingaku1_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku1_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku1_2.Name = "txtKingaku1_2"
        Me.txtKingaku1_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku1_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku1_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1_2.TabIndex = 15
        Me.txtKingaku1_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku1_2.Value = Nothing
        '
        'txtKingaku1_1
        '
        Me.txtKingaku1_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku1_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku1_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku1_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku1_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku1_1.Location = New System.Drawing.Point(405, 84)
        Me.txtKingaku1_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku1_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku1_1.Name = "txtKingaku1_1"
        Me.txtKingaku1_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku1_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku1_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku1_1.TabIndex = 6
        Me.txtKingaku1_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku1_1.Value = Nothing
        '
        'lblKingaku4No
        '
        appearance204.TextHAlignAsString = "Center"
        appearance204.TextVAlignAsString = "Middle"
        Me.lblKingaku4No.Appearance = appearance204
        Me.lblKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4No.Location = New System.Drawing.Point(372, 279)
        Me.lblKingaku4No.Name = "lblKingaku4No"
        Me.lblKingaku4No.Size = New System.Drawing.Size(20, 74)
        Me.lblKingaku4No.TabIndex = 33
        Me.lblKingaku4No.Text = "④"
        '
        'lblKingaku6x2
        '
        appearance205.TextHAlignAsString = "Center"
        appearance205.TextVAlignAsString = "Top"
        Me.lblKingaku6x2.Appearance = appearance205
        Me.lblKingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku6x2.Location = New System.Drawing.Point(43, 472)
        Me.lblKingaku6x2.Name = "lblKingaku6x2"
        Me.lblKingaku6x2.Size = New System.Drawing.Size(326, 24)
        Me.lblKingaku6x2.TabIndex = 1997
        Me.lblKingaku6x2.Text = "(④＋⑤)"
        '
        'lblKingaku4
        '
        appearance206.TextHAlignAsString = "Center"
        appearance206.TextVAlignAsString = "Bottom"
        Me.lblKingaku4.Appearance = appearance206
        Me.lblKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku4.JustifyFull = True
        Me.lblKingaku4.Location = New System.Drawing.Point(61, 303)
        Me.lblKingaku4.Name = "lblKingaku4"
        Me.lblKingaku4.Size = New System.Drawing.Size(310, 22)
        Me.lblKingaku4.TabIndex = 1991
        Me.lblKingaku4.Text = "課税仕入れに係る支払対価の額(税込み)"
        '
        'lblTotal
        '
        appearance207.TextHAlignAsString = "Center"
        appearance207.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = appearance207
        Me.lblTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTotal.Location = New System.Drawing.Point(752, 28)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(178, 29)
        Me.lblTotal.TabIndex = 1974
        Me.lblTotal.Text = "合　　計"
        '
        'lblKingaku9No
        '
        appearance208.TextHAlignAsString = "Center"
        appearance208.TextVAlignAsString = "Middle"
        Me.lblKingaku9No.Appearance = appearance208
        Me.lblKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku9No.Location = New System.Drawing.Point(372, 655)
        Me.lblKingaku9No.Name = "lblKingaku9No"
        Me.lblKingaku9No.Size = New System.Drawing.Size(20, 74)
        Me.lblKingaku9No.TabIndex = 1958
        Me.lblKingaku9No.Text = "⑨"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine55.Location = New System.Drawing.Point(40, 654)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(891, 1)
        Me.JalnorexLine55.TabIndex = 1959
        Me.JalnorexLine55.TabStop = False
        '
        'lblKingaku8No
        '
        appearance209.TextHAlignAsString = "Center"
        appearance209.TextVAlignAsString = "Middle"
        Me.lblKingaku8No.Appearance = appearance209
        Me.lblKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku8No.Location = New System.Drawing.Point(372, 581)
        Me.lblKingaku8No.Name = "lblKingaku8No"
        Me.lblKingaku8No.Size = New System.Drawing.Size(20, 74)
        Me.lblKingaku8No.TabIndex = 1957
        Me.lblKingaku8No.Text = "⑧"
        '
        'lblKingaku7No
        '
        appearance210.TextHAlignAsString = "Center"
        appearance210.TextVAlignAsString = "Middle"
        Me.lblKingaku7No.Appearance = appearance210
        Me.lblKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7No.Location = New System.Drawing.Point(372, 505)
        Me.lblKingaku7No.Name = "lblKingaku7No"
        Me.lblKingaku7No.Size = New System.Drawing.Size(20, 74)
        Me.lblKingaku7No.TabIndex = 1801
        Me.lblKingaku7No.Text = "⑦"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine43.Location = New System.Drawing.Point(40, 278)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(891, 1)
        Me.JalnorexLine43.TabIndex = 1949
        Me.JalnorexLine43.TabStop = False
        '
        'lblKazeiUriageRate3x1
        '
        appearance211.TextHAlignAsString = "Center"
        appearance211.TextVAlignAsString = "Bottom"
        Me.lblKazeiUriageRate3x1.Appearance = appearance211
        Me.lblKazeiUriageRate3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate3x1.JustifyFull = True
        Me.lblKazeiUriageRate3x1.Location = New System.Drawing.Point(43, 208)
        Me.lblKazeiUriageRate3x1.Name = "lblKazeiUriageRate3x1"
        Me.lblKazeiUriageRate3x1.Size = New System.Drawing.Size(326, 32)
        Me.lblKazeiUriageRate3x1.TabIndex = 1948
        Me.lblKazeiUriageRate3x1.Text = "小売等軽減売上割合"
        '
        'lblKingaku1x1
        '
        appearance212.TextHAlignAsString = "Center"
        appearance212.TextVAlignAsString = "Bottom"
        Me.lblKingaku1x1.Appearance = appearance212
        Me.lblKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku1x1.JustifyFull = True
        Me.lblKingaku1x1.Location = New System.Drawing.Point(43, 73)
        Me.lblKingaku1x1.Name = "lblKingaku1x1"
        Me.lblKingaku1x1.Size = New System.Drawing.Size(326, 20)
        Me.lblKingaku1x1.TabIndex = 1947
        Me.lblKingaku1x1.Text = "課税資産の譲渡等(免税取引及び旧税率(6.3％等)"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine40.Location = New System.Drawing.Point(60, 278)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 152)
        Me.JalnorexLine40.TabIndex = 1941
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine19.Location = New System.Drawing.Point(40, 60)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 672)
        Me.JalnorexLine19.TabIndex = 65
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left_Right_Bottom
        Me.JalnorexLine42.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(390, 57)
        Me.JalnorexLine42.TabIndex = 1879
        Me.JalnorexLine42.TabStop = False
        '
        'lblKingaku6No
        '
        appearance213.TextHAlignAsString = "Center"
        appearance213.TextVAlignAsString = "Middle"
        Me.lblKingaku6No.Appearance = appearance213
        Me.lblKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6No.Location = New System.Drawing.Point(372, 430)
        Me.lblKingaku6No.Name = "lblKingaku6No"
        Me.lblKingaku6No.Size = New System.Drawing.Size(20, 74)
        Me.lblKingaku6No.TabIndex = 1800
        Me.lblKingaku6No.Text = "⑥"
        '
        'lblKingaku5No
        '
        appearance214.TextHAlignAsString = "Center"
        appearance214.TextVAlignAsString = "Middle"
        Me.lblKingaku5No.Appearance = appearance214
        Me.lblKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku5No.Location = New System.Drawing.Point(372, 354)
        Me.lblKingaku5No.Name = "lblKingaku5No"
        Me.lblKingaku5No.Size = New System.Drawing.Size(20, 74)
        Me.lblKingaku5No.TabIndex = 1799
        Me.lblKingaku5No.Text = "⑤"
        '
        'lblKingaku1No
        '
        appearance215.TextHAlignAsString = "Center"
        appearance215.TextVAlignAsString = "Middle"
        Me.lblKingaku1No.Appearance = appearance215
        Me.lblKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1No.Location = New System.Drawing.Point(372, 60)
        Me.lblKingaku1No.Name = "lblKingaku1No"
        Me.lblKingaku1No.Size = New System.Drawing.Size(20, 72)
        Me.lblKingaku1No.TabIndex = 11
        Me.lblKingaku1No.Text = "①"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine36.Location = New System.Drawing.Point(371, 59)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 673)
        Me.JalnorexLine36.TabIndex = 1798
        Me.JalnorexLine36.TabStop = False
        '
        'lblJigyokbnCalc
        '
        appearance216.TextHAlignAsString = "Center"
        appearance216.TextVAlignAsString = "Middle"
        Me.lblJigyokbnCalc.Appearance = appearance216
        Me.lblJigyokbnCalc.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyokbnCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyokbnCalc.JustifyFull = True
        Me.lblJigyokbnCalc.JustifyPaddingLeft = 120
        Me.lblJigyokbnCalc.JustifyPaddingRight = 120
        Me.lblJigyokbnCalc.Location = New System.Drawing.Point(396, 3)
        Me.lblJigyokbnCalc.Name = "lblJigyokbnCalc"
        Me.lblJigyokbnCalc.Size = New System.Drawing.Size(533, 22)
        Me.lblJigyokbnCalc.TabIndex = 1783
        Me.lblJigyokbnCalc.Text = "事業の区分ごとの計算"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine27.Location = New System.Drawing.Point(393, 26)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(537, 1)
        Me.JalnorexLine27.TabIndex = 1782
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine107.Location = New System.Drawing.Point(40, 132)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(891, 1)
        Me.JalnorexLine107.TabIndex = 1777
        Me.JalnorexLine107.TabStop = False
        '
        'lblKingaku1_1Yen
        '
        Me.lblKingaku1_1Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1_1Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1_1Yen.Location = New System.Drawing.Point(551, 64)
        Me.lblKingaku1_1Yen.Name = "lblKingaku1_1Yen"
        Me.lblKingaku1_1Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku1_1Yen.TabIndex = 1774
        Me.lblKingaku1_1Yen.Text = "円"
        '
        'lblKazeiUriageRate3No
        '
        appearance217.TextHAlignAsString = "Center"
        appearance217.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate3No.Appearance = appearance217
        Me.lblKazeiUriageRate3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate3No.Location = New System.Drawing.Point(372, 206)
        Me.lblKazeiUriageRate3No.Name = "lblKazeiUriageRate3No"
        Me.lblKazeiUriageRate3No.Size = New System.Drawing.Size(20, 72)
        Me.lblKazeiUriageRate3No.TabIndex = 25
        Me.lblKazeiUriageRate3No.Text = "③"
        '
        'lblKingaku2No
        '
        appearance218.TextHAlignAsString = "Center"
        appearance218.TextVAlignAsString = "Middle"
        Me.lblKingaku2No.Appearance = appearance218
        Me.lblKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku2No.Location = New System.Drawing.Point(372, 133)
        Me.lblKingaku2No.Name = "lblKingaku2No"
        Me.lblKingaku2No.Size = New System.Drawing.Size(20, 72)
        Me.lblKingaku2No.TabIndex = 18
        Me.lblKingaku2No.Text = "②"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine34.Location = New System.Drawing.Point(60, 353)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(871, 1)
        Me.JalnorexLine34.TabIndex = 68
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine35.Location = New System.Drawing.Point(40, 205)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(891, 1)
        Me.JalnorexLine35.TabIndex = 67
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine44.Location = New System.Drawing.Point(751, 26)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 628)
        Me.JalnorexLine44.TabIndex = 54
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine45.Location = New System.Drawing.Point(572, 26)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 628)
        Me.JalnorexLine45.TabIndex = 53
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine46.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 731)
        Me.JalnorexLine46.TabIndex = 51
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 59)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(930, 1)
        Me.JalnorexLine47.TabIndex = 52
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(930, 2)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(2, 729)
        Me.JalnorexLine48.TabIndex = 11
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine49.LineWidth = 2
        IngaiLine49 = New System.Drawing.Point(2, 731)
        Me.JalnorexLine49.Location = IngaiLine49
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine49.TabIndex = 38
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine50.LineWidth = 2
        IngaiLine50 = New System.Drawing.Point(2, 0)
        Me.JalnorexLine50.Location = IngaiLine50
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine50.TabIndex = 1
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 733)
        Me.JalnorexLine51.TabIndex = 0
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine52.Location = New System.Drawing.Point(60, 429)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(871, 1)
        Me.JalnorexLine52.TabIndex = 1795
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine54.Location = New System.Drawing.Point(40, 579)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(891, 1)
        Me.JalnorexLine54.TabIndex = 1797
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine53.Location = New System.Drawing.Point(40, 504)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(891, 1)
        Me.JalnorexLine53.TabIndex = 1796
        Me.JalnorexLine53.TabStop = False
        '
        'lblJigyoName2
        '
        appearance219.TextHAlignAsString = "Center"
        appearance219.TextVAlignAsString = "Middle"
        Me.lblJigyoName2.Appearance = appearance219
        Me.lblJigyoName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoName2.JustifyFull = True
        Me.lblJigyoName2.JustifyPaddingLeft = 1
        Me.lblJigyoName2.JustifyPaddingRight = 1
        Me.lblJigyoName2.Location = New System.Drawing.Point(572, 33)
        Me.lblJigyoName2.Name = "lblJigyoName2"
        Me.lblJigyoName2.Size = New System.Drawing.Size(178, 20)
        Me.lblJigyoName2.TabIndex = 1983
        Me.lblJigyoName2.Text = "()"
        '
        'lblJigyoName1
        '
        appearance220.TextHAlignAsString = "Center"
        appearance220.TextVAlignAsString = "Middle"
        Me.lblJigyoName1.Appearance = appearance220
        Me.lblJigyoName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoName1.JustifyFull = True
        Me.lblJigyoName1.JustifyPaddingLeft = 1
        Me.lblJigyoName1.JustifyPaddingRight = 1
        Me.lblJigyoName1.Location = New System.Drawing.Point(394, 33)
        Me.lblJigyoName1.Name = "lblJigyoName1"
        Me.lblJigyoName1.Size = New System.Drawing.Size(178, 20)
        Me.lblJigyoName1.TabIndex = 1985
        Me.lblJigyoName1.Text = "()"
        '
        'lblKazeiUriageRate3_1x3
        '
        appearance221.TextHAlignAsString = "Center"
        appearance221.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate3_1x3.Appearance = appearance221
        Me.lblKazeiUriageRate3_1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3_1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate3_1x3.JustifyFull = True
        Me.lblKazeiUriageRate3_1x3.Location = New System.Drawing.Point(428, 257)
        Me.lblKazeiUriageRate3_1x3.Name = "lblKazeiUriageRate3_1x3"
        Me.lblKazeiUriageRate3_1x3.Size = New System.Drawing.Size(108, 23)
        Me.lblKazeiUriageRate3_1x3.TabIndex = 2100
        Me.lblKazeiUriageRate3_1x3.Text = "※端数切捨て"
        '
        'lblKazeiUriageRate3_2x3
        '
        appearance222.TextHAlignAsString = "Center"
        appearance222.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate3_2x3.Appearance = appearance222
        Me.lblKazeiUriageRate3_2x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3_2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate3_2x3.JustifyFull = True
        Me.lblKazeiUriageRate3_2x3.Location = New System.Drawing.Point(608, 257)
        Me.lblKazeiUriageRate3_2x3.Name = "lblKazeiUriageRate3_2x3"
        Me.lblKazeiUriageRate3_2x3.Size = New System.Drawing.Size(108, 23)
        Me.lblKazeiUriageRate3_2x3.TabIndex = 2104
        Me.lblKazeiUriageRate3_2x3.Text = "※端数切捨て"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_Line_Thin
        Me.JalnorexLine56.Location = New System.Drawing.Point(752, 58)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(180, 74)
        Me.JalnorexLine56.TabIndex = 1975
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_Line_Thin
        Me.JalnorexLine20.Location = New System.Drawing.Point(752, 131)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(179, 74)
        Me.JalnorexLine20.TabIndex = 2012
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_Line_Thin
        Me.JalnorexLine41.Location = New System.Drawing.Point(753, 205)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(178, 73)
        Me.JalnorexLine41.TabIndex = 2013
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All_Line_Thin
        Me.JalnorexLine57.Location = New System.Drawing.Point(752, 278)
        Me.JalnorexLine57.Name = "JalnorexLine57"

    End Sub
End Class
