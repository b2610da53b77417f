Partial Class frmShzVR060KazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase
    
    '''<summary>
    '''InitializeComponentPart4 メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKazeiShiireKingaku3E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku3E.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKazeiShiireKingaku3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3E.Location = New System.Drawing.Point(705, 82)
        Me.txtKazeiShiireKingaku3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku3E.Name = "txtKazeiShiireKingaku3E"
        Me.txtKazeiShiireKingaku3E.ReadOnly = True
        Me.txtKazeiShiireKingaku3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtKazeiShiireKingaku3E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3E.TabIndex = 12
        Me.txtKazeiShiireKingaku3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku3E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(394, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 131)
        Me.JalnorexLine34.TabIndex = 1969
        Me.JalnorexLine34.TabStop = False
        '
        'lblHeaderFudosan2
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHeaderFudosan2.Appearance = Appearance2
        Me.lblHeaderFudosan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderFudosan2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderFudosan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderFudosan2.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderFudosan2.Name = "lblHeaderFudosan2"
        Me.lblHeaderFudosan2.Size = New System.Drawing.Size(279, 75)
        Me.lblHeaderFudosan2.TabIndex = 1879
        Me.lblHeaderFudosan2.Text = "(2)不動産所得に係る課税仕入高"
        '
        'lblKazeiShiireKingaku3
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku3.Appearance = Appearance3
        Me.lblKazeiShiireKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku3.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiShiireKingaku3.Name = "lblKazeiShiireKingaku3"
        Me.lblKazeiShiireKingaku3.Size = New System.Drawing.Size(87, 41)
        Me.lblKazeiShiireKingaku3.TabIndex = 1884
        Me.lblKazeiShiireKingaku3.Text = "課税仕入高"
        '
        'txtKazeiShiireKingaku3F
        '
        Me.txtKazeiShiireKingaku3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku3F.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKazeiShiireKingaku3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3F.Location = New System.Drawing.Point(848, 82)
        Me.txtKazeiShiireKingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku3F.Name = "txtKazeiShiireKingaku3F"
        Me.txtKazeiShiireKingaku3F.ReadOnly = True
        Me.txtKazeiShiireKingaku3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtKazeiShiireKingaku3F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3F.TabIndex = 13
        Me.txtKazeiShiireKingaku3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku3F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblHeaderKingaku2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku2.Appearance = Appearance4
        Me.lblHeaderKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku2.JustifyFull = True
        Me.lblHeaderKingaku2.JustifyPaddingLeft = CType(40, Long)
        Me.lblHeaderKingaku2.JustifyPaddingRight = CType(40, Long)
        Me.lblHeaderKingaku2.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku2.Name = "lblHeaderKingaku2"
        Me.lblHeaderKingaku2.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku2.TabIndex = 1958
        Me.lblHeaderKingaku2.Text = "金額"
        '
        'lblFGx2
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblFGx2.Appearance = Appearance5
        Me.lblFGx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFGx2.Location = New System.Drawing.Point(847, 11)
        Me.lblFGx2.Name = "lblFGx2"
        Me.lblFGx2.Size = New System.Drawing.Size(284, 20)
        Me.lblFGx2.TabIndex = 1999
        Me.lblFGx2.Text = "うち標準税率7.8%適用分"
        '
        'pnlInput5
        '
        Me.pnlInput5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput5.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput5.Controls.Add(Me.txtKazeiShiireKingaku10G)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine58)
        Me.pnlInput5.Controls.Add(Me.lblKazeiShiireKingaku10No)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput5.Controls.Add(Me.txtKazeiShiireKingaku10F)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine374)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine375)
        Me.pnlInput5.Controls.Add(Me.txtKazeiShiireKingaku10)
        Me.pnlInput5.Controls.Add(Me.txtKazeiShiireKingaku10D)
        Me.pnlInput5.Controls.Add(Me.txtKazeiShiireKingaku10E)
        Me.pnlInput5.Controls.Add(Me.lblKazeiShiireKingaku10)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput5.Location = New System.Drawing.Point(0, 709)
        Me.pnlInput5.Name = "pnlInput5"
        Me.pnlInput5.Size = New System.Drawing.Size(1132, 41)
        Me.pnlInput5.TabIndex = 4
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.LineWidth = 3
        Me.JalnorexLine65.Location = New System.Drawing.Point(986, 0)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(3, 41)
        Me.JalnorexLine65.TabIndex = 2006
        Me.JalnorexLine65.TabStop = False
        '
        'txtKazeiShiireKingaku10G
        '
        Me.txtKazeiShiireKingaku10G.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku10G.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKazeiShiireKingaku10G.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku10G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10G.Location = New System.Drawing.Point(990, 8)
        Me.txtKazeiShiireKingaku10G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku10G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku10G.Name = "txtKazeiShiireKingaku10G"
        Me.txtKazeiShiireKingaku10G.ReadOnly = True
        Me.txtKazeiShiireKingaku10G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtKazeiShiireKingaku10G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku10G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10G.TabIndex = 50
        Me.txtKazeiShiireKingaku10G.TabStop = False
        Me.txtKazeiShiireKingaku10G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku10G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine52.Location = New System.Drawing.Point(415, 0)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine52.TabIndex = 2004
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(1130, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 37)
        Me.JalnorexLine7.TabIndex = 2003
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.LineWidth = 3
        Me.JalnorexLine58.Location = New System.Drawing.Point(557, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(3, 41)
        Me.JalnorexLine58.TabIndex = 2002
        Me.JalnorexLine58.TabStop = False
        '
        'lblKazeiShiireKingaku10No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku10No.Appearance = Appearance1
        Me.lblKazeiShiireKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku10No.Location = New System.Drawing.Point(396, 3)
        Me.lblKazeiShiireKingaku10No.Name = "lblKazeiShiireKingaku10No"
        Me.lblKazeiShiireKingaku10No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku10No.TabIndex = 2001
        Me.lblKazeiShiireKingaku10No.Text = "⑩"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(2, 50)
        Me.JalnorexLine55.TabIndex = 1999
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.LineWidth = 3
        Me.JalnorexLine23.Location = New System.Drawing.Point(701, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(3, 41)
        Me.JalnorexLine23.TabIndex = 1981
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.LineWidth = 3
        Me.JalnorexLine30.Location = New System.Drawing.Point(844, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(3, 41)
        Me.JalnorexLine30.TabIndex = 1980
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(559, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine31.TabIndex = 1979
        Me.JalnorexLine31.TabStop = False
        '
        'txtKazeiShiireKingaku10F
        '
        Me.txtKazeiShiireKingaku10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku10F.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKazeiShiireKingaku10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku10F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10F.Location = New System.Drawing.Point(848, 8)
        Me.txtKazeiShiireKingaku10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku10F.Name = "txtKazeiShiireKingaku10F"
        Me.txtKazeiShiireKingaku10F.ReadOnly = True
        Me.txtKazeiShiireKingaku10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtKazeiShiireKingaku10F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku10F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10F.TabIndex = 49
        Me.txtKazeiShiireKingaku10F.TabStop = False
        Me.txtKazeiShiireKingaku10F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku10F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(394, 1)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine25.TabIndex = 1942
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine374
        '
        Me.JalnorexLine374.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine374.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine374.LineWidth = 2
        Me.JalnorexLine374.Location = New System.Drawing.Point(0, 39)
        Me.JalnorexLine374.Name = "JalnorexLine374"
        Me.JalnorexLine374.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine374.TabIndex = 38
        Me.JalnorexLine374.TabStop = False
        '
        'JalnorexLine375
        '
        Me.JalnorexLine375.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine375.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine375.LineWidth = 2
        Me.JalnorexLine375.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine375.Name = "JalnorexLine375"
        Me.JalnorexLine375.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine375.TabIndex = 3
        Me.JalnorexLine375.TabStop = False
        '
        'txtKazeiShiireKingaku10
        '
        Me.txtKazeiShiireKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKazeiShiireKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10.Location = New System.Drawing.Point(418, 8)
        Me.txtKazeiShiireKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku10.Name = "txtKazeiShiireKingaku10"
        Me.txtKazeiShiireKingaku10.ReadOnly = True
        Me.txtKazeiShiireKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtKazeiShiireKingaku10.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10.TabIndex = 46
        Me.txtKazeiShiireKingaku10.TabStop = False
        Me.txtKazeiShiireKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku10D
        '
        Me.txtKazeiShiireKingaku10D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku10D.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKazeiShiireKingaku10D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10D.Location = New System.Drawing.Point(561, 8)
        Me.txtKazeiShiireKingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku10D.Name = "txtKazeiShiireKingaku10D"
        Me.txtKazeiShiireKingaku10D.ReadOnly = True
        Me.txtKazeiShiireKingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtKazeiShiireKingaku10D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiShiireKingaku10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10D.TabIndex = 47
        Me.txtKazeiShiireKingaku10D.TabStop = False
        Me.txtKazeiShiireKingaku10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku10D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku10E
        '
        Me.txtKazeiShiireKingaku10E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku10E.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKazeiShiireKingaku10E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku10E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10E.Location = New System.Drawing.Point(705, 8)
        Me.txtKazeiShiireKingaku10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku10E.Name = "txtKazeiShiireKingaku10E"
        Me.txtKazeiShiireKingaku10E.ReadOnly = True
        Me.txtKazeiShiireKingaku10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtKazeiShiireKingaku10E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku10E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10E.TabIndex = 48
        Me.txtKazeiShiireKingaku10E.TabStop = False
        Me.txtKazeiShiireKingaku10E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku10E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku10
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku10.Appearance = Appearance6
        Me.lblKazeiShiireKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku10.JustifyPaddingLeft = CType(50, Long)
        Me.lblKazeiShiireKingaku10.JustifyPaddingRight = CType(50, Long)
        Me.lblKazeiShiireKingaku10.Location = New System.Drawing.Point(5, 1)
        Me.lblKazeiShiireKingaku10.Name = "lblKazeiShiireKingaku10"
        Me.lblKazeiShiireKingaku10.Size = New System.Drawing.Size(387, 42)
        Me.lblKazeiShiireKingaku10.TabIndex = 1811
        Me.lblKazeiShiireKingaku10.Text = "(5)課税仕入高の合計額（①＋②＋③＋⑥＋⑨）"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.ArcOutsideBottom
        Me.JalnorexLine67.Location = New System.Drawing.Point(559, 2)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(571, 37)
        Me.JalnorexLine67.TabIndex = 2007
        Me.JalnorexLine67.TabStop = False
        '
        'pnlInput6
        '
        Me.pnlInput6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku14x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku14x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku14x1)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine71)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13x1)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireZeikomi14)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireZeikomi13)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine72)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine73)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireKingaku14)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireZeikomi14)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiShiireKaribarai13)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiShiireKaribarai14)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireZeikomi13)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireKingaku13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine74)
        Me.pnlInput6.Controls.Add(Me.lblHeaderShohizei6x1)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine160)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12x1)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11x1)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireZeikomi12)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireZeikomi11)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput6.Controls.Add(Me.lblHeaderShohizei6)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine212)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12No)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireKingaku12)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireZeikomi12)
    End Sub
    
End Class
