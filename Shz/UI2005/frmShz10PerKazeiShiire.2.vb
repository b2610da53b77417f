Partial Public Class frmShz10PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        lblFx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFx2x2.Location = New System.Drawing.Point(883, 52)
        lblFx2x2.Name = "lblFx2x2"
        lblFx2x2.Size = New System.Drawing.Size(100, 20)
        lblFx2x2.TabIndex = 1988
        lblFx2x2.Text = "7.8％適用分"
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        lblEx2x2.Appearance = Appearance20
        lblEx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblEx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEx2x2.Location = New System.Drawing.Point(740, 52)
        lblEx2x2.Name = "lblEx2x2"
        lblEx2x2.Size = New System.Drawing.Size(100, 20)
        lblEx2x2.TabIndex = 1987
        lblEx2x2.Text = "6.24％適用分"
        JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine50.Location = New System.Drawing.Point(0, 73)
        JalnorexLine50.Name = "JalnorexLine50"
        JalnorexLine50.Size = New System.Drawing.Size(987, 1)
        JalnorexLine50.TabIndex = 1977
        JalnorexLine50.TabStop = False
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        lblEx2x1.Appearance = Appearance5
        lblEx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblEx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEx2x1.JustifyFull = True
        lblEx2x1.Location = New System.Drawing.Point(711, 32)
        lblEx2x1.Name = "lblEx2x1"
        lblEx2x1.Size = New System.Drawing.Size(129, 20)
        lblEx2x1.TabIndex = 1986
        lblEx2x1.Text = "うち軽減税率"
        JalnorexLine13.Dock = System.Windows.Forms.DockStyle.Top
        JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine13.LineWidth = 2
        JalnorexLine13.Location = New System.Drawing.Point(0, 0)
        JalnorexLine13.Name = "JalnorexLine13"
        JalnorexLine13.Size = New System.Drawing.Size(989, 2)
        JalnorexLine13.TabIndex = 1878
        JalnorexLine13.TabStop = False
        Dim Appearance5_2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance5_2.TextHAlignAsString = "Center"
        Appearance5_2.TextVAlignAsString = "Bottom"
        lblDx2x1.Appearance = Appearance5_2
        lblDx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblDx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDx2x1.JustifyFull = True
        lblDx2x1.Location = New System.Drawing.Point(567, 32)
        lblDx2x1.Name = "lblDx2x1"
        lblDx2x1.Size = New System.Drawing.Size(130, 20)
        lblDx2x1.TabIndex = 1984
        lblDx2x1.Text = "うち旧税率"
        JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine104.LineWidth = 2
        JalnorexLine104.Location = New System.Drawing.Point(0, 114)
        JalnorexLine104.Name = "JalnorexLine104"
        JalnorexLine104.Size = New System.Drawing.Size(989, 2)
        JalnorexLine104.TabIndex = 38
        JalnorexLine104.TabStop = False
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        lblDx2x2.Appearance = Appearance34
        lblDx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblDx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDx2x2.Location = New System.Drawing.Point(587, 52)
        lblDx2x2.Name = "lblDx2x2"
        lblDx2x2.Size = New System.Drawing.Size(110, 20)
        lblDx2x2.TabIndex = 1985
        lblDx2x2.Text = "6.3％適用分"
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku3No.Appearance = Appearance124
        lblKazeiShiireKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku3No.Location = New System.Drawing.Point(397, 78)
        lblKazeiShiireKingaku3No.Name = "lblKazeiShiireKingaku3No"
        lblKazeiShiireKingaku3No.Size = New System.Drawing.Size(17, 36)
        lblKazeiShiireKingaku3No.TabIndex = 25
        lblKazeiShiireKingaku3No.Text = "③"
        JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine8.Location = New System.Drawing.Point(559, 9)
        JalnorexLine8.Name = "JalnorexLine8"
        JalnorexLine8.Size = New System.Drawing.Size(428, 1)
        JalnorexLine8.TabIndex = 1972
        JalnorexLine8.TabStop = False
        txtKazeiShiireKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        txtKazeiShiireKingaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3.Location = New System.Drawing.Point(418, 82)
        txtKazeiShiireKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku3.Name = "txtKazeiShiireKingaku3"
        txtKazeiShiireKingaku3.ReadOnly = True
        txtKazeiShiireKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku3.Size = New System.Drawing.Size(138, 25)
        txtKazeiShiireKingaku3.Spin = New GrapeCity.Win.Input.Spin(0S, 1S, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3.TabIndex = 8
        txtKazeiShiireKingaku3.TabStop = False
        txtKazeiShiireKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        txtKazeiShiireKingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku3D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        txtKazeiShiireKingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3D.Location = New System.Drawing.Point(561, 82)
        txtKazeiShiireKingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku3D.Name = "txtKazeiShiireKingaku3D"
        txtKazeiShiireKingaku3D.ReadOnly = True
        txtKazeiShiireKingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku3D.Size = New System.Drawing.Size(139, 25)
        txtKazeiShiireKingaku3D.Spin = New GrapeCity.Win.Input.Spin(0S, 1S, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3D.TabIndex = 9
        txtKazeiShiireKingaku3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku3D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku3E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        txtKazeiShiireKingaku3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku3E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        txtKazeiShiireKingaku3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3E.Location = New System.Drawing.Point(705, 82)
        txtKazeiShiireKingaku3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku3E.Name = "txtKazeiShiireKingaku3E"
        txtKazeiShiireKingaku3E.ReadOnly = True
        txtKazeiShiireKingaku3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku3E.Size = New System.Drawing.Size(138, 25)
        txtKazeiShiireKingaku3E.Spin = New GrapeCity.Win.Input.Spin(0S, 1S, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3E.TabIndex = 10
        txtKazeiShiireKingaku3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku3E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine34.Location = New System.Drawing.Point(394, 1)
        JalnorexLine34.Name = "JalnorexLine34"
        JalnorexLine34.Size = New System.Drawing.Size(1, 131)
        JalnorexLine34.TabIndex = 1969
        JalnorexLine34.TabStop = False
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance64.TextHAlignAsString = "Left"
        Appearance64.TextVAlignAsString = "Middle"
        lblHeaderFudosan2.Appearance = Appearance64
        lblHeaderFudosan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHeaderFudosan2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        lblHeaderFudosan2.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderFudosan2.Location = New System.Drawing.Point(5, 1)
        lblHeaderFudosan2.Name = "lblHeaderFudosan2"
        lblHeaderFudosan2.Size = New System.Drawing.Size(279, 75)
        lblHeaderFudosan2.TabIndex = 1879
        lblHeaderFudosan2.Text = "(2)不動産所得に係る課税仕入高"
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance45.TextHAlignAsString = "Left"
        Appearance45.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku3.Appearance = Appearance45
        lblKazeiShiireKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        lblKazeiShiireKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku3.Location = New System.Drawing.Point(17, 74)
        lblKazeiShiireKingaku3.Name = "lblKazeiShiireKingaku3"
        lblKazeiShiireKingaku3.Size = New System.Drawing.Size(87, 41)
        lblKazeiShiireKingaku3.TabIndex = 1884
        lblKazeiShiireKingaku3.Text = "課税仕入高"
        txtKazeiShiireKingaku3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        txtKazeiShiireKingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku3F.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        txtKazeiShiireKingaku3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku3F.Location = New System.Drawing.Point(848, 82)
        txtKazeiShiireKingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku3F.Name = "txtKazeiShiireKingaku3F"
        txtKazeiShiireKingaku3F.ReadOnly = True
        txtKazeiShiireKingaku3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku3F.Size = New System.Drawing.Size(137, 25)
        txtKazeiShiireKingaku3F.Spin = New GrapeCity.Win.Input.Spin(0S, 1S, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku3F.TabIndex = 11
        txtKazeiShiireKingaku3F.TabStop = False
        txtKazeiShiireKingaku3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku3F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        lblHeaderKingaku2.Appearance = Appearance48
        lblHeaderKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblHeaderKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblHeaderKingaku2.JustifyFull = True
        lblHeaderKingaku2.JustifyPaddingLeft = 40
        lblHeaderKingaku2.JustifyPaddingRight = 40
        lblHeaderKingaku2.Location = New System.Drawing.Point(394, 0)
        lblHeaderKingaku2.Name = "lblHeaderKingaku2"
        lblHeaderKingaku2.Size = New System.Drawing.Size(165, 75)
        lblHeaderKingaku2.TabIndex = 1958
        lblHeaderKingaku2.Text = "金額"
        '
        'pnlInput5
        '
        pnlInput5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        pnlInput5.Controls.Add(JalnorexLine52)
        pnlInput5.Controls.Add(JalnorexLine7)
        pnlInput5.Controls.Add(JalnorexLine58)
        pnlInput5.Controls.Add(lblKazeiShiireKingaku10No)
        pnlInput5.Controls.Add(JalnorexLine55)
        pnlInput5.Controls.Add(JalnorexLine23)
        pnlInput5.Controls.Add(JalnorexLine30)
        pnlInput5.Controls.Add(JalnorexLine31)
        pnlInput5.Controls.Add(txtKazeiShiireKingaku10F)
        pnlInput5.Controls.Add(JalnorexLine25)
        pnlInput5.Controls.Add(JalnorexLine374)
        pnlInput5.Controls.Add(JalnorexLine375)
        pnlInput5.Controls.Add(txtKazeiShiireKingaku10)
        pnlInput5.Controls.Add(txtKazeiShiireKingaku10D)
        pnlInput5.Controls.Add(txtKazeiShiireKingaku10E)
        pnlInput5.Controls.Add(lblKazeiShiireKingaku10)
        pnlInput5.Location = New System.Drawing.Point(0, 709)
        pnlInput5.Name = "pnlInput5"
        pnlInput5.Size = New System.Drawing.Size(989, 41)
        pnlInput5.TabIndex = 68
        '
        'JalnorexLine52
        '
        JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine52.Location = New System.Drawing.Point(415, 0)
        JalnorexLine52.Name = "JalnorexLine52"
        JalnorexLine52.Size = New System.Drawing.Size(1, 41)
        JalnorexLine52.TabIndex = 2004
        JalnorexLine52.TabStop = False
        '
        'JalnorexLine7
        '
        JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine7.LineWidth = 2
        JalnorexLine7.Location = New System.Drawing.Point(987, 0)
        JalnorexLine7.Name = "JalnorexLine7"
        JalnorexLine7.Size = New System.Drawing.Size(2, 41)
        JalnorexLine7.TabIndex = 2003
        JalnorexLine7.TabStop = False
        '
        'JalnorexLine58
        '
        JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine58.Location = New System.Drawing.Point(559, 0)
        JalnorexLine58.Name = "JalnorexLine58"
        JalnorexLine58.Size = New System.Drawing.Size(1, 41)
        JalnorexLine58.TabIndex = 2002
        JalnorexLine58.TabStop = False
        '
        'lblKazeiShiireKingaku10No
        '
        Dim Appearance124_2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance124_2.TextHAlignAsString = "Center"
        Appearance124_2.TextVAlignAsString = "Middle"
        lblKazeiShiireKingaku10No.Appearance = Appearance124_2
        lblKazeiShiireKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKazeiShiireKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", CType(11.25!, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKazeiShiireKingaku10No.Location = New System.Drawing.Point(397, 3)
        lblKazeiShiireKingaku10No.Name = "lblKazeiShiireKingaku10No"
        lblKazeiShiireKingaku10No.Size = New System.Drawing.Size(17, 36)
        lblKazeiShiireKingaku10No.TabIndex = 2001
        lblKazeiShiireKingaku10No.Text = "⑩"
        '
        'JalnorexLine55
        '
        JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine55.LineWidth = 2
        JalnorexLine55.Location = New System.Drawing.Point(0, 0)
        JalnorexLine55.Name = "JalnorexLine55"
        JalnorexLine55.Size = New System.Drawing.Size(2, 50)
        JalnorexLine55.TabIndex = 1999
        JalnorexLine55.TabStop = False
        '
        'JalnorexLine23
        '
        JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine23.Location = New System.Drawing.Point(702, 0)
        JalnorexLine23.Name = "JalnorexLine23"
        JalnorexLine23.Size = New System.Drawing.Size(1, 41)
        JalnorexLine23.TabIndex = 1981
        JalnorexLine23.TabStop = False
        '
        'JalnorexLine30
        '
        JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine30.Location = New System.Drawing.Point(845, 0)
        JalnorexLine30.Name = "JalnorexLine30"
        JalnorexLine30.Size = New System.Drawing.Size(1, 41)
        JalnorexLine30.TabIndex = 1980
        JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine31.Location = New System.Drawing.Point(559, 0)
        JalnorexLine31.Name = "JalnorexLine31"
        JalnorexLine31.Size = New System.Drawing.Size(1, 41)
        JalnorexLine31.TabIndex = 1979
        JalnorexLine31.TabStop = False
        '
        'txtKazeiShiireKingaku10F
        '
        txtKazeiShiireKingaku10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku10F.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        txtKazeiShiireKingaku10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku10F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku10F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku10F.Location = New System.Drawing.Point(848, 8)
        txtKazeiShiireKingaku10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku10F.Name = "txtKazeiShiireKingaku10F"
        txtKazeiShiireKingaku10F.ReadOnly = True
        txtKazeiShiireKingaku10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku10F.Size = New System.Drawing.Size(137, 25)
        txtKazeiShiireKingaku10F.Spin = New GrapeCity.Win.Input.Spin(0S, 1S, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10F.TabIndex = 40
        txtKazeiShiireKingaku10F.TabStop = False
        txtKazeiShiireKingaku10F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku10F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine25
        '
        JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        JalnorexLine25.Location = New System.Drawing.Point(394, 1)
        JalnorexLine25.Name = "JalnorexLine25"
        JalnorexLine25.Size = New System.Drawing.Size(1, 41)
        JalnorexLine25.TabIndex = 1942
        JalnorexLine25.TabStop = False
        '
        'JalnorexLine374
        '
        JalnorexLine374.Dock = System.Windows.Forms.DockStyle.Bottom
        JalnorexLine374.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine374.LineWidth = 2
        JalnorexLine374.Location = New System.Drawing.Point(0, 39)
        JalnorexLine374.Name = "JalnorexLine374"
        JalnorexLine374.Size = New System.Drawing.Size(989, 2)
        JalnorexLine374.TabIndex = 38
        JalnorexLine374.TabStop = False
        '
        'JalnorexLine375
        '
        JalnorexLine375.Dock = System.Windows.Forms.DockStyle.Top
        JalnorexLine375.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine375.LineWidth = 2
        JalnorexLine375.Location = New System.Drawing.Point(0, 0)
        JalnorexLine375.Name = "JalnorexLine375"
        JalnorexLine375.Size = New System.Drawing.Size(989, 2)
        JalnorexLine375.TabIndex = 3
        JalnorexLine375.TabStop = False
        '
        'txtKazeiShiireKingaku10
        '
        txtKazeiShiireKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        txtKazeiShiireKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku10.Location = New System.Drawing.Point(418, 8)
        txtKazeiShiireKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku10.Name = "txtKazeiShiireKingaku10"
        txtKazeiShiireKingaku10.ReadOnly = True
        txtKazeiShiireKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku10.Size = New System.Drawing.Size(138, 25)
        txtKazeiShiireKingaku10.Spin = New GrapeCity.Win.Input.Spin(0S, 1S, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10.TabIndex = 37
        txtKazeiShiireKingaku10.TabStop = False
        txtKazeiShiireKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku10D
        '
        txtKazeiShiireKingaku10D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKazeiShiireKingaku10D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        txtKazeiShiireKingaku10D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKazeiShiireKingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtKazeiShiireKingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtKazeiShiireKingaku10D.Location = New System.Drawing.Point(561, 8)
        txtKazeiShiireKingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtKazeiShiireKingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtKazeiShiireKingaku10D.Name = "txtKazeiShiireKingaku10D"
        txtKazeiShiireKingaku10D.ReadOnly = True
        txtKazeiShiireKingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKazeiShiireKingaku10D.Size = New System.Drawing.Size(139, 25)
        txtKazeiShiireKingaku10D.Spin = New GrapeCity.Win.Input.Spin(0S, 1S, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKazeiShiireKingaku10D.TabIndex = 38
        txtKazeiShiireKingaku10D.TabStop = False
        txtKazeiShiireKingaku10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKazeiShiireKingaku10D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku10E
        '
        txtKazeiShiireKingaku10E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
