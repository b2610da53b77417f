Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.Misc
Imports Shz.UI.ServiceGateway2005
Imports Framework.UI
Partial Public Class frmShz10PerT05x03x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine8.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Easy
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine8.TabIndex = 1
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Confidential
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3x2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3_2x2)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageRate3_2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3_2x1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3_1x2)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageRate3_1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3_1x1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku9)
        Me.pnlInput2.Controls.Add(Me.txtKingaku10)
        Me.pnlInput2.Controls.Add(Me.txtKingaku8_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku8_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7_1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7Yen)
        Me.pnlInput2.Controls.Add(Me.txtKingaku8)
        Me.pnlInput2.Controls.Add(Me.txtKingaku7)
        Me.pnlInput2.Controls.Add(Me.txtKingaku6_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku6_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku5_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku5_1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku4_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku4_1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4_2Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4_1Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku10Yen)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9Yen)
        Me.pnlInput2.Controls.Add(Me.lblZeiritsu78)
        Me.pnlInput2.Controls.Add(Me.lblZeiritsu624)
        Me.pnlInput2.Controls.Add(Me.lblOroshiKouri)
        Me.pnlInput2.Controls.Add(Me.lblKingaku10No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x3)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku5x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku5x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku2x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku2x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1x2)
        Me.pnlInput2.Controls.Add(Me.txtJigyoName2)
        Me.pnlInput2.Controls.Add(Me.txtJigyoName1)
        Me.pnlInput2.Controls.Add(Me.txtKingaku2_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku2_1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1_2Yen)
        Me.pnlInput2.Controls.Add(Me.txtKingaku1_2)
        Me.pnlInput2.Controls.Add(Me.txtKingaku1_1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6x2)
        Me.pnlInput2.Controls.Add(Me.lblKingaku4)
        Me.pnlInput2.Controls.Add(Me.lblTotal)
        Me.pnlInput2.Controls.Add(Me.lblKingaku9No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput2.Controls.Add(Me.lblKingaku8No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku7No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3x1)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput2.Controls.Add(Me.lblKingaku6No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku5No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput2.Controls.Add(Me.lblJigyokbnCalc)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput2.Controls.Add(Me.lblKingaku1_1Yen)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3No)
        Me.pnlInput2.Controls.Add(Me.lblKingaku2No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput2.Controls.Add(Me.lblJigyoName2)
        Me.pnlInput2.Controls.Add(Me.lblJigyoName1)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3_1x3)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageRate3_2x3)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine58)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine59)
        Me.pnlInput2.Location = New System.Drawing.Point(1, 75)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(932, 733)
        Me.pnlInput2.TabIndex = 2
        '
        'lblKazeiUriageRate3x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblKazeiUriageRate3x2.Appearance = Appearance1
        Me.lblKazeiUriageRate3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate3x2.Location = New System.Drawing.Point(42, 245)
        Me.lblKazeiUriageRate3x2.Name = "lblKazeiUriageRate3x2"
        Me.lblKazeiUriageRate3x2.Size = New System.Drawing.Size(326, 32)
        Me.lblKazeiUriageRate3x2.TabIndex = 2108
        Me.lblKazeiUriageRate3x2.Text = "(②／①)"
        '
        'lblKazeiUriageRate3_2x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate3_2x2.Appearance = Appearance2
        Me.lblKazeiUriageRate3_2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3_2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate3_2x2.Location = New System.Drawing.Point(706, 234)
        Me.lblKazeiUriageRate3_2x2.Name = "lblKazeiUriageRate3_2x2"
        Me.lblKazeiUriageRate3_2x2.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiUriageRate3_2x2.TabIndex = 2107
        Me.lblKazeiUriageRate3_2x2.Text = "％"
        '
        'txtKazeiUriageRate3_2
        '
        Me.txtKazeiUriageRate3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate3_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKazeiUriageRate3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKazeiUriageRate3_2.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate3_2.Location = New System.Drawing.Point(637, 228)
        Me.txtKazeiUriageRate3_2.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtKazeiUriageRate3_2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate3_2.Name = "txtKazeiUriageRate3_2"
        Me.txtKazeiUriageRate3_2.ReadOnly = True
        Me.txtKazeiUriageRate3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKazeiUriageRate3_2.Size = New System.Drawing.Size(50, 25)
        Me.txtKazeiUriageRate3_2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate3_2.TabIndex = 17
        Me.txtKazeiUriageRate3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageRate3_2.Value = Nothing
        '
        'lblKazeiUriageRate3_2x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate3_2x1.Appearance = Appearance3
        Me.lblKazeiUriageRate3_2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3_2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate3_2x1.JustifyFull = True
        Me.lblKazeiUriageRate3_2x1.Location = New System.Drawing.Point(583, 233)
        Me.lblKazeiUriageRate3_2x1.Name = "lblKazeiUriageRate3_2x1"
        Me.lblKazeiUriageRate3_2x1.Size = New System.Drawing.Size(158, 20)
        Me.lblKazeiUriageRate3_2x1.TabIndex = 2106
        Me.lblKazeiUriageRate3_2x1.Text = "〔〕"
        '
        'lblKazeiUriageRate3_1x2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate3_1x2.Appearance = Appearance4
        Me.lblKazeiUriageRate3_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageRate3_1x2.Location = New System.Drawing.Point(526, 234)
        Me.lblKazeiUriageRate3_1x2.Name = "lblKazeiUriageRate3_1x2"
        Me.lblKazeiUriageRate3_1x2.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiUriageRate3_1x2.TabIndex = 2103
        Me.lblKazeiUriageRate3_1x2.Text = "％"
        '
        'txtKazeiUriageRate3_1
        '
        Me.txtKazeiUriageRate3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate3_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKazeiUriageRate3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKazeiUriageRate3_1.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageRate3_1.Location = New System.Drawing.Point(457, 228)
        Me.txtKazeiUriageRate3_1.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtKazeiUriageRate3_1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate3_1.Name = "txtKazeiUriageRate3_1"
        Me.txtKazeiUriageRate3_1.ReadOnly = True
        Me.txtKazeiUriageRate3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKazeiUriageRate3_1.Size = New System.Drawing.Size(50, 25)
        Me.txtKazeiUriageRate3_1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate3_1.TabIndex = 8
        Me.txtKazeiUriageRate3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageRate3_1.Value = Nothing
        '
        'lblKazeiUriageRate3_1x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate3_1x1.Appearance = Appearance5
        Me.lblKazeiUriageRate3_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate3_1x1.JustifyFull = True
        Me.lblKazeiUriageRate3_1x1.Location = New System.Drawing.Point(403, 233)
        Me.lblKazeiUriageRate3_1x1.Name = "lblKazeiUriageRate3_1x1"
        Me.lblKazeiUriageRate3_1x1.Size = New System.Drawing.Size(158, 20)
        Me.lblKazeiUriageRate3_1x1.TabIndex = 2102
        Me.lblKazeiUriageRate3_1x1.Text = "〔〕"
        '
        'txtKingaku9
        '
        Me.txtKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku9.Location = New System.Drawing.Point(446, 692)
        Me.txtKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku9.Name = "txtKingaku9"
        Me.txtKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKingaku9.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku9.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku9.TabIndex = 25
        Me.txtKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku9.Value = Nothing
        '
        'txtKingaku10
        '
        Me.txtKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.Location = New System.Drawing.Point(724, 692)
        Me.txtKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKingaku10.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku10.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.TabIndex = 26
        Me.txtKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku10.Value = Nothing
        '
        'txtKingaku8_2
        '
        Me.txtKingaku8_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku8_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku8_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku8_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku8_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8_2.Location = New System.Drawing.Point(584, 606)
        Me.txtKingaku8_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8_2.Name = "txtKingaku8_2"
        Me.txtKingaku8_2.ReadOnly = True
        Me.txtKingaku8_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKingaku8_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku8_2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_2.TabIndex = 22
        Me.txtKingaku8_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku8_2.Value = Nothing
        '
        'txtKingaku8_1
        '
        Me.txtKingaku8_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku8_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku8_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku8_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku8_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8_1.Location = New System.Drawing.Point(405, 606)
        Me.txtKingaku8_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8_1.Name = "txtKingaku8_1"
        Me.txtKingaku8_1.ReadOnly = True
        Me.txtKingaku8_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKingaku8_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku8_1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8_1.TabIndex = 13
        Me.txtKingaku8_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku8_1.Value = Nothing
        '
        'txtKingaku7_2
        '
        Me.txtKingaku7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku7_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7_2.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku7_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku7_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_2.Location = New System.Drawing.Point(584, 530)
        Me.txtKingaku7_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7_2.Name = "txtKingaku7_2"
        Me.txtKingaku7_2.ReadOnly = True
        Me.txtKingaku7_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKingaku7_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7_2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_2.TabIndex = 21
        Me.txtKingaku7_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku7_2.Value = Nothing
        '
        'txtKingaku7_1
        '
        Me.txtKingaku7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku7_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7_1.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku7_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku7_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7_1.Location = New System.Drawing.Point(405, 530)
        Me.txtKingaku7_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7_1.Name = "txtKingaku7_1"
        Me.txtKingaku7_1.ReadOnly = True
        Me.txtKingaku7_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKingaku7_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7_1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7_1.TabIndex = 12
        Me.txtKingaku7_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku7_1.Value = Nothing
        '
        'lblKingaku7Yen
        '
        Me.lblKingaku7Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7Yen.Location = New System.Drawing.Point(909, 508)
        Me.lblKingaku7Yen.Name = "lblKingaku7Yen"
        Me.lblKingaku7Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku7Yen.TabIndex = 2092
        Me.lblKingaku7Yen.Text = "円"
        '
        'txtKingaku8
        '
        Me.txtKingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku8.Location = New System.Drawing.Point(764, 606)
        Me.txtKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8.Name = "txtKingaku8"
        Me.txtKingaku8.ReadOnly = True
        Me.txtKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.SpecialValue5, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtKingaku8.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku8.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.FocusMode.Exact, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku8.TabIndex = 24
        Me.txtKingaku8.TabStop = False
        Me.txtKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku8.Value = Nothing
        '
        'txtKingaku7
        '
        Me.txtKingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku7.Location = New System.Drawing.Point(764, 530)
        Me.txtKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7.Name = "txtKingaku7"
        Me.txtKingaku7.ReadOnly = True
    End Sub

End Class
