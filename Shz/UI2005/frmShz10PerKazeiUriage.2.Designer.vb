Partial Class frmShz10PerKazeiUriage
    Inherits frmShz8PerTreePageBase

#Region "Windowsフォーム デザイナーで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtKazeiUriageKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1.TabIndex = 0
        Me.txtKazeiUriageKingaku1.TabStop = False
        Me.txtKazeiUriageKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.YenUnitLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenUnitLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel1.Location = New System.Drawing.Point(543, 76)
        Me.YenUnitLabel1.Name = "lblYen1"
        Me.YenUnitLabel1.Size = New System.Drawing.Size(13, 11)
        Me.YenUnitLabel1.TabIndex = 1773
        Me.YenUnitLabel1.Text = "円"
        Me.txtKazeiUriageKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2.Location = New System.Drawing.Point(418, 123)
        Me.txtKazeiUriageKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku2.Name = "txtKazeiUriageKingaku2"
        Me.txtKazeiUriageKingaku2.ReadOnly = True
        Me.txtKazeiUriageKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku2.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2.TabIndex = 4
        Me.txtKazeiUriageKingaku2.TabStop = False
        Me.txtKazeiUriageKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.YenUnitLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenUnitLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel2.Location = New System.Drawing.Point(686, 76)
        Me.YenUnitLabel2.Name = "lblYen2"
        Me.YenUnitLabel2.Size = New System.Drawing.Size(13, 11)
        Me.YenUnitLabel2.TabIndex = 1774
        Me.YenUnitLabel2.Text = "円"
        Me.YenUnitLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenUnitLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel3.Location = New System.Drawing.Point(829, 76)
        Me.YenUnitLabel3.Name = "lblYen3"
        Me.YenUnitLabel3.Size = New System.Drawing.Size(13, 11)
        Me.YenUnitLabel3.TabIndex = 1775
        Me.YenUnitLabel3.Text = "円"
        Me.txtKazeiUriageKingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1D.Location = New System.Drawing.Point(561, 88)
        Me.txtKazeiUriageKingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku1D.Name = "txtKazeiUriageKingaku1D"
        Me.txtKazeiUriageKingaku1D.ReadOnly = True
        Me.txtKazeiUriageKingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku1D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiUriageKingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1D.TabIndex = 1
        Me.txtKazeiUriageKingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku1D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2D.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2D.Location = New System.Drawing.Point(561, 123)
        Me.txtKazeiUriageKingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku2D.Name = "txtKazeiUriageKingaku2D"
        Me.txtKazeiUriageKingaku2D.ReadOnly = True
        Me.txtKazeiUriageKingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku2D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiUriageKingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2D.TabIndex = 5
        Me.txtKazeiUriageKingaku2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku2D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1E.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1E.Location = New System.Drawing.Point(705, 88)
        Me.txtKazeiUriageKingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku1E.Name = "txtKazeiUriageKingaku1E"
        Me.txtKazeiUriageKingaku1E.ReadOnly = True
        Me.txtKazeiUriageKingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku1E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1E.TabIndex = 2
        Me.txtKazeiUriageKingaku1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku1E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2E.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2E.Location = New System.Drawing.Point(705, 123)
        Me.txtKazeiUriageKingaku2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku2E.Name = "txtKazeiUriageKingaku2E"
        Me.txtKazeiUriageKingaku2E.ReadOnly = True
        Me.txtKazeiUriageKingaku2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku2E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku2E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2E.TabIndex = 6
        Me.txtKazeiUriageKingaku2E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku2E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        appearance15.TextHAlignAsString = "Left"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblHeaderJigyo1.Appearance = appearance15
        Me.lblHeaderJigyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderJigyo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderJigyo1.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderJigyo1.Name = "lblHeaderJigyo1"
        Me.lblHeaderJigyo1.Size = New System.Drawing.Size(228, 75)
        Me.lblHeaderJigyo1.TabIndex = 1780
        Me.lblHeaderJigyo1.Text = "(1)事業所得に係る課税売上高"
        appearance44.TextHAlignAsString = "Left"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku1.Appearance = appearance44
        Me.lblKazeiUriageKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiUriageKingaku1.Name = "lblKazeiUriageKingaku1"
        Me.lblKazeiUriageKingaku1.Size = New System.Drawing.Size(216, 42)
        Me.lblKazeiUriageKingaku1.TabIndex = 1780
        Me.lblKazeiUriageKingaku1.Text = "営業等課税売上高"
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomCenter
        Me.JalnorexLine33.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine33.TabIndex = 1957
        Me.JalnorexLine33.TabStop = False
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku1.Appearance = appearance45
        Me.lblHeaderKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku1.JustifyFull = True
        Me.lblHeaderKingaku1.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku1.JustifyPaddingRight = 40
        Me.lblHeaderKingaku1.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku1.Name = "lblHeaderKingaku1"
        Me.lblHeaderKingaku1.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku1.TabIndex = 1
        Me.lblHeaderKingaku1.Text = "金額"
        appearance46.TextHAlignAsString = "Right"
        appearance46.TextVAlignAsString = "Middle"
        Me.DxLabel12.Appearance = appearance46
        Me.DxLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DxLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DxLabel12.Location = New System.Drawing.Point(587, 52)
        Me.DxLabel12.Name = "lblDx1x2"
        Me.DxLabel12.Size = New System.Drawing.Size(110, 20)
        Me.DxLabel12.TabIndex = 1807
        Me.DxLabel12.Text = "6.3％適用分"
        Me.txtKazeiUriageKingaku2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku2F.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku2F.Location = New System.Drawing.Point(848, 123)
        Me.txtKazeiUriageKingaku2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku2F.Name = "txtKazeiUriageKingaku2F"
        Me.txtKazeiUriageKingaku2F.ReadOnly = True
        Me.txtKazeiUriageKingaku2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku2F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku2F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku2F.TabIndex = 7
        Me.txtKazeiUriageKingaku2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku2F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku1F.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku1F.Location = New System.Drawing.Point(848, 88)
        Me.txtKazeiUriageKingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku1F.Name = "txtKazeiUriageKingaku1F"
        Me.txtKazeiUriageKingaku1F.ReadOnly = True
        Me.txtKazeiUriageKingaku1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku1F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku1F.TabIndex = 3
        Me.txtKazeiUriageKingaku1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku1F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        appearance47.TextHAlignAsString = "Left"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku2.Appearance = appearance47
        Me.lblKazeiUriageKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2.Location = New System.Drawing.Point(17, 115)
        Me.lblKazeiUriageKingaku2.Name = "lblKazeiUriageKingaku2"
        Me.lblKazeiUriageKingaku2.Size = New System.Drawing.Size(216, 41)
        Me.lblKazeiUriageKingaku2.TabIndex = 1876
        Me.lblKazeiUriageKingaku2.Text = "農業課税売上高"
        Me.pnlInput4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku8F)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku7F)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku8E)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku8D)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku9E)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku9D)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku7E)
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
        Me.pnlInput4.Controls.Add(Me.Row1001Label4)
        Me.pnlInput4.Controls.Add(Me.Row0930Label4)
        Me.pnlInput4.Controls.Add(Me.FxLabel41)
        Me.pnlInput4.Controls.Add(Me.FxLabel42)
        Me.pnlInput4.Controls.Add(Me.ExLabel42)
        Me.pnlInput4.Controls.Add(Me.ExLabel41)
        Me.pnlInput4.Controls.Add(Me.DxLabel41)
        Me.pnlInput4.Controls.Add(Me.DxLabel42)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine268)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine320)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku9F)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku9No)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku7No)
        Me.pnlInput4.Controls.Add(Me.lblHeaderGyomu4)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku8No)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine44)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku7)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku8)
        Me.pnlInput4.Controls.Add(Me.txtKazeiUriageKingaku9)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku7)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku8)
        Me.pnlInput4.Controls.Add(Me.lblKazeiUriageKingaku9)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine35)
        Me.pnlInput4.Controls.Add(Me.lblHeaderKingaku4)
        Me.pnlInput4.Location = New System.Drawing.Point(0, 501)
        Me.pnlInput4.Name = "pnlInput4"
        Me.pnlInput4.Size = New System.Drawing.Size(989, 198)
        Me.pnlInput4.TabIndex = 67
        Me.txtKazeiUriageKingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9E.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku9E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9E.Location = New System.Drawing.Point(705, 164)
        Me.txtKazeiUriageKingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9E.Name = "txtKazeiUriageKingaku9E"
        Me.txtKazeiUriageKingaku9E.ReadOnly = True
        Me.txtKazeiUriageKingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku9E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9E.TabIndex = 35
        Me.txtKazeiUriageKingaku9E.TabStop = False
        Me.txtKazeiUriageKingaku9E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku9E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9D.Location = New System.Drawing.Point(562, 164)
        Me.txtKazeiUriageKingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9D.Name = "txtKazeiUriageKingaku9D"
        Me.txtKazeiUriageKingaku9D.ReadOnly = True
        Me.txtKazeiUriageKingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku9D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9D.TabIndex = 34
        Me.txtKazeiUriageKingaku9D.TabStop = False
        Me.txtKazeiUriageKingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku9D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7E.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefaultValue
        Me.txtKazeiUriageKingaku7E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku7E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7E.Location = New System.Drawing.Point(705, 82)
        Me.txtKazeiUriageKingaku7E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7E.Name = "txtKazeiUriageKingaku7E"
    End Sub
#End Region
End Class
