Partial Public Class frmShzVR060KazeiUriage

    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim JalnorexLabel45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexHeaderKingaku1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiUriageKingaku1D
        '
        Me.txtKazeiUriageKingaku1D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1D.TabIndex = 2
        Me.txtKazeiUriageKingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku1D.Value = CType(0D, Object)
        '
        'txtKazeiUriageKingaku2D
        '
        Me.txtKazeiUriageKingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2D.Location = New System.Drawing.Point(562, 100)
        Me.txtKazeiUriageKingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku2D.Name = "txtKazeiUriageKingaku2D"
        Me.txtKazeiUriageKingaku2D.ReadOnly = True
        Me.txtKazeiUriageKingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku2D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2D.TabIndex = 6
        Me.txtKazeiUriageKingaku2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku2D.Value = CType(0D, Object)
        '
        'lblHeaderJigyo1
        '
        JalnorexLabel45.TextHAlignAsString = "Left"
        JalnorexLabel45.TextVAlignAsString = "Middle"
        Me.lblHeaderJigyo1.Appearance = JalnorexLabel45
        Me.lblHeaderJigyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderJigyo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderJigyo1.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderJigyo1.Name = "lblHeaderJigyo1"
        Me.lblHeaderJigyo1.Size = New System.Drawing.Size(228, 52)
        Me.lblHeaderJigyo1.TabIndex = 1780
        Me.lblHeaderJigyo1.Text = "(1)事業所得に係る課税売上高"
        '
        'lblKazeiUriageKingaku1
        '
        JalnorexLabel22.TextHAlignAsString = "Left"
        JalnorexLabel22.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku1.Appearance = JalnorexLabel22
        Me.lblKazeiUriageKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1.Location = New System.Drawing.Point(17, 51)
        Me.lblKazeiUriageKingaku1.Name = "lblKazeiUriageKingaku1"
        Me.lblKazeiUriageKingaku1.Size = New System.Drawing.Size(216, 42)
        Me.lblKazeiUriageKingaku1.TabIndex = 1780
        Me.lblKazeiUriageKingaku1.Text = "営業等課税売上高"
        '
        'lblHeaderKingaku1
        '
        JalnorexHeaderKingaku1.TextHAlignAsString = "Center"
        JalnorexHeaderKingaku1.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku1.Appearance = JalnorexHeaderKingaku1
        Me.lblHeaderKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku1.JustifyFull = True
        Me.lblHeaderKingaku1.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku1.JustifyPaddingRight = 40
        Me.lblHeaderKingaku1.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku1.Name = "lblHeaderKingaku1"
        Me.lblHeaderKingaku1.Size = New System.Drawing.Size(165, 52)
        Me.lblHeaderKingaku1.TabIndex = 1
        Me.lblHeaderKingaku1.Text = "金額"
        '
        'txtKazeiUriageKingaku2F
        '
        Me.txtKazeiUriageKingaku2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2F.Location = New System.Drawing.Point(705, 100)
        Me.txtKazeiUriageKingaku2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku2F.Name = "txtKazeiUriageKingaku2F"
        Me.txtKazeiUriageKingaku2F.ReadOnly = True
        Me.txtKazeiUriageKingaku2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku2F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku2F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2F.TabIndex = 7
        Me.txtKazeiUriageKingaku2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku2F.Value = CType(0D, Object)
        '
        'txtKazeiUriageKingaku1F
        '
        Me.txtKazeiUriageKingaku1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1F.Location = New System.Drawing.Point(705, 65)
        Me.txtKazeiUriageKingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku1F.Name = "txtKazeiUriageKingaku1F"
        Me.txtKazeiUriageKingaku1F.ReadOnly = True
        Me.txtKazeiUriageKingaku1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku1F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1F.TabIndex = 3
        Me.txtKazeiUriageKingaku1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku1F.Value = CType(0D, Object)
        '
        'lblKazeiUriageKingaku2
        '
        JalnorexLabel21.TextHAlignAsString = "Left"
        JalnorexLabel21.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku2.Appearance = JalnorexLabel21
        Me.lblKazeiUriageKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2.Location = New System.Drawing.Point(17, 92)
        Me.lblKazeiUriageKingaku2.Name = "lblKazeiUriageKingaku2"
        Me.lblKazeiUriageKingaku2.Size = New System.Drawing.Size(216, 41)
        Me.lblKazeiUriageKingaku2.TabIndex = 1876
        Me.lblKazeiUriageKingaku2.Text = "農業課税売上高"
        '
        'pnlInput4
        '
        Me.pnlInput4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku8F)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku7F)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku8D)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku9D)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku7D)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine49)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine54)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine42)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine51)
        Me.pnlInput4.Controls.Add(Me.lblFx4x1)
        Me.pnlInput4.Controls.Add(Me.lblFx4x2)
        Me.pnlInput4.Controls.Add(Me.lblDx4x2)
        Me.pnlInput4.Controls.Add(Me.lblDx4x1)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine268)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine320)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku9F)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku9No)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku7No)
        Me.pnlInput4.Controls.Add(Me.lblHeaderGyomu4)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku8No)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku7)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku8)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku9)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku7)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku8)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku9)
        Me.pnlInput4.Controls.Add(Me.lblHeaderKingaku4)
        Me.pnlInput4.Location = New System.Drawing.Point(0, 432)
        Me.pnlInput4.Name = "pnlInput4"
        Me.pnlInput4.Size = New System.Drawing.Size(846, 175)
        Me.pnlInput4.TabIndex = 67
        '
        'txtKazeiUriageKingaku8F
        '
        Me.txtKazeiUriageKingaku8F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku8F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku8F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku8F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku8F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku8F.Location = New System.Drawing.Point(705, 100)
        Me.txtKazeiUriageKingaku8F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8F.Name = "txtKazeiUriageKingaku8F"
        Me.txtKazeiUriageKingaku8F.ReadOnly = True
        Me.txtKazeiUriageKingaku8F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku8F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku8F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8F.TabIndex = 32
        Me.txtKazeiUriageKingaku8F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku8F.Value = CType(0D, Object)
        '
        'txtKazeiUriageKingaku7F
        '
        Me.txtKazeiUriageKingaku7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku7F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku7F.Location = New System.Drawing.Point(705, 59)
        Me.txtKazeiUriageKingaku7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7F.Name = "txtKazeiUriageKingaku7F"
        Me.txtKazeiUriageKingaku7F.ReadOnly = True
        Me.txtKazeiUriageKingaku7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku7F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7F.TabIndex = 28
        Me.txtKazeiUriageKingaku7F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku7F.Value = CType(0D, Object)
        '
        'txtKazeiUriageKingaku8D
        '
        Me.txtKazeiUriageKingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8D.Location = New System.Drawing.Point(562, 100)
        Me.txtKazeiUriageKingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8D.Name = "txtKazeiUriageKingaku8D"
        Me.txtKazeiUriageKingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku8D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8D.TabIndex = 31
        Me.txtKazeiUriageKingaku8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku8D.Value = CType(0D, Object)
        '
        'txtKazeiUriageKingaku9D
        '
        Me.txtKazeiUriageKingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9D.Location = New System.Drawing.Point(562, 141)
        Me.txtKazeiUriageKingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9D.Name = "txtKazeiUriageKingaku9D"
        Me.txtKazeiUriageKingaku9D.ReadOnly = True
        Me.txtKazeiUriageKingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku9D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9D.TabIndex = 35
        Me.txtKazeiUriageKingaku9D.TabStop = False
        Me.txtKazeiUriageKingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku9D.Value = CType(0D, Object)
        '
        'txtKazeiUriageKingaku7D
        '
        Me.txtKazeiUriageKingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7D.Location = New System.Drawing.Point(562, 59)
        Me.txtKazeiUriageKingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7D.Name = "txtKazeiUriageKingaku7D"
        Me.txtKazeiUriageKingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku7D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7D.TabIndex = 27
        Me.txtKazeiUriageKingaku7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku7D.Value = CType(0D, Object)
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon_Top
        Me.JalnorexLine49.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(287, 1)
        Me.JalnorexLine49.TabIndex = 1976
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine54.Location = New System.Drawing.Point(415, 51)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine54.TabIndex = 2005
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine11.Location = New System.Drawing.Point(702, 9)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine11.TabIndex = 1978
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine9.Location = New System.Drawing.Point(559, 10)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 167)
        Me.JalnorexLine9.TabIndex = 1977
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(844, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 171)
        Me.JalnorexLine42.TabIndex = 2004
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon_Top
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 50)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine24.TabIndex = 1911
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon_Top
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 132)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine16.TabIndex = 1888
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon_Top
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 91)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine15.TabIndex = 1887
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine5.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 175)
        Me.JalnorexLine5.TabIndex = 1914
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Right
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 240)
        Me.JalnorexLine51.TabIndex = 1999
        Me.JalnorexLine51.TabStop = False
        '
        'lblFx4x1
        '
        JalnorexLabel12.TextHAlignAsString = "Center"
        JalnorexLabel12.TextVAlignAsString = "Bottom"
        Me.lblFx4x1.Appearance = JalnorexLabel12
        Me.lblFx4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx4x1.JustifyFull = True
        Me.lblFx4x1.Location = New System.Drawing.Point(711, 9)
        Me.lblFx4x1.Name = "lblFx4x1"
        Me.lblFx4x1.Size = New System.Drawing.Size(129, 20)
        Me.lblFx4x1.TabIndex = 1989
        Me.lblFx4x1.Text = "うち標準税率"
        '
        'lblFx4x2
        '
        JalnorexLabel2.TextHAlignAsString = "Right"
        JalnorexLabel2.TextVAlignAsString = "Middle"
        Me.lblFx4x2.Appearance = JalnorexLabel2
        Me.lblFx4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx4x2.Location = New System.Drawing.Point(740, 29)
        Me.lblFx4x2.Name = "lblFx4x2"
        Me.lblFx4x2.Size = New System.Drawing.Size(100, 20)
        Me.lblFx4x2.TabIndex = 1988
        Me.lblFx4x2.Text = "7.8％適用分"
        '
        'lblDx4x2
        '
        JalnorexLabel1.TextHAlignAsString = "Right"
        JalnorexLabel1.TextVAlignAsString = "Middle"
        Me.lblDx4x2.Appearance = JalnorexLabel1
        Me.lblDx4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx4x2.Location = New System.Drawing.Point(597, 29)
        Me.lblDx4x2.Name = "lblDx4x2"
        Me.lblDx4x2.Size = New System.Drawing.Size(100, 20)
        Me.lblDx4x2.TabIndex = 1987
        Me.lblDx4x2.Text = "6.24％適用分"
        '
        'lblDx4x1
        '
        JalnorexLabel18.TextHAlignAsString = "Center"
        JalnorexLabel18.TextVAlignAsString = "Bottom"
        Me.lblDx4x1.Appearance = JalnorexLabel18
        Me.lblDx4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx4x1.JustifyFull = True
        Me.lblDx4x1.Location = New System.Drawing.Point(568, 9)
        Me.lblDx4x1.Name = "lblDx4x1"
        Me.lblDx4x1.Size = New System.Drawing.Size(129, 20)
        Me.lblDx4x1.TabIndex = 1986
        Me.lblDx4x1.Text = "うち軽減税率"
        '
        'JalnorexLine268
        '
        Me.JalnorexLine268.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine268.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon_Top
        Me.JalnorexLine268.LineWidth = 2
        Me.JalnorexLine268.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine268.Name = "JalnorexLine268"
        Me.JalnorexLine268.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine268.TabIndex = 2006
        Me.JalnorexLine268.TabStop = False
    End Sub

End Class
