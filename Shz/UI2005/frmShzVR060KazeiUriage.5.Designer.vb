Partial Public Class frmShzVR060KazeiUriage
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

		JalnorexLine27.Name = "JalnorexLine27"
		JalnorexLine27.Size = New System.Drawing.Size(1, 84)
		JalnorexLine27.TabIndex = 1970
		JalnorexLine27.TabStop = false
		JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		JalnorexLine61.Location = New System.Drawing.Point(415, 50)
		JalnorexLine61.Name = "JalnorexLine61"
		JalnorexLine61.Size = New System.Drawing.Size(1, 41)
		JalnorexLine61.TabIndex = 1994
		JalnorexLine61.TabStop = false
		JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		JalnorexLine41.LineWidth = 2
		JalnorexLine41.Location = New System.Drawing.Point(0, -2)
		JalnorexLine41.Name = "JalnorexLine41"
		JalnorexLine41.Size = New System.Drawing.Size(2, 140)
		JalnorexLine41.TabIndex = 1992
		JalnorexLine41.TabStop = false
		Appearance1.TextHAlignAsString = "Center"
		Appearance1.TextVAlignAsString = "Bottom"
		lblFx2x1.Appearance = Appearance1
		lblFx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblFx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblFx2x1.JustifyFull = true
		lblFx2x1.Location = New System.Drawing.Point(711, 9)
		lblFx2x1.Name = "lblFx2x1"
		lblFx2x1.Size = New System.Drawing.Size(129, 20)
		lblFx2x1.TabIndex = 1989
		lblFx2x1.Text = "うち標準税率"
		Appearance2.TextHAlignAsString = "Right"
		Appearance2.TextVAlignAsString = "Middle"
		lblFx2x2.Appearance = Appearance2
		lblFx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblFx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblFx2x2.Location = New System.Drawing.Point(740, 29)
		lblFx2x2.Name = "lblFx2x2"
		lblFx2x2.Size = New System.Drawing.Size(100, 20)
		lblFx2x2.TabIndex = 1988
		lblFx2x2.Text = "7.8％適用分"
		Appearance3.TextHAlignAsString = "Right"
		Appearance3.TextVAlignAsString = "Middle"
		lblDx2x2.Appearance = Appearance3
		lblDx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblDx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblDx2x2.Location = New System.Drawing.Point(597, 29)
		lblDx2x2.Name = "lblDx2x2"
		lblDx2x2.Size = New System.Drawing.Size(100, 20)
		lblDx2x2.TabIndex = 1987
		lblDx2x2.Text = "6.24％適用分"
		JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
		JalnorexLine50.Location = New System.Drawing.Point(0, 50)
		JalnorexLine50.Name = "JalnorexLine50"
		JalnorexLine50.Size = New System.Drawing.Size(845, 1)
		JalnorexLine50.TabIndex = 1977
		JalnorexLine50.TabStop = false
		Appearance4.TextHAlignAsString = "Center"
		Appearance4.TextVAlignAsString = "Bottom"
		lblDx2x1.Appearance = Appearance4
		lblDx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblDx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblDx2x1.JustifyFull = true
		lblDx2x1.Location = New System.Drawing.Point(568, 9)
		lblDx2x1.Name = "lblDx2x1"
		lblDx2x1.Size = New System.Drawing.Size(129, 20)
		lblDx2x1.TabIndex = 1986
		lblDx2x1.Text = "うち軽減税率"
		JalnorexLine13.Dock = System.Windows.Forms.DockStyle.Top
		JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
		JalnorexLine13.LineWidth = 2
		JalnorexLine13.Location = New System.Drawing.Point(0, 0)
		JalnorexLine13.Name = "JalnorexLine13"
		JalnorexLine13.Size = New System.Drawing.Size(846, 2)
		JalnorexLine13.TabIndex = 1878
		JalnorexLine13.TabStop = false
		JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
		JalnorexLine104.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
		JalnorexLine104.LineWidth = 2
		JalnorexLine104.Location = New System.Drawing.Point(0, 91)
		JalnorexLine104.Name = "JalnorexLine104"
		JalnorexLine104.Size = New System.Drawing.Size(846, 2)
		JalnorexLine104.TabIndex = 38
		JalnorexLine104.TabStop = false
		Appearance5.TextHAlignAsString = "Center"
		Appearance5.TextVAlignAsString = "Middle"
		lblKazeiUriageKingaku3No.Appearance = Appearance5
		lblKazeiUriageKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblKazeiUriageKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblKazeiUriageKingaku3No.Location = New System.Drawing.Point(396, 55)
		lblKazeiUriageKingaku3No.Name = "lblKazeiUriageKingaku3No"
		lblKazeiUriageKingaku3No.Size = New System.Drawing.Size(17, 36)
		lblKazeiUriageKingaku3No.TabIndex = 25
		lblKazeiUriageKingaku3No.Text = "③"
		txtKazeiUriageKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		txtKazeiUriageKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		txtKazeiUriageKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku3.Location = New System.Drawing.Point(418, 59)
		txtKazeiUriageKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku3.Name = "txtKazeiUriageKingaku3"
		txtKazeiUriageKingaku3.ReadOnly = true
		txtKazeiUriageKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku3.Size = New System.Drawing.Size(138, 25)
		txtKazeiUriageKingaku3.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku3.TabIndex = 8
		txtKazeiUriageKingaku3.TabStop = false
		txtKazeiUriageKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
		txtKazeiUriageKingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku3D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku3D.Location = New System.Drawing.Point(562, 59)
		txtKazeiUriageKingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku3D.Name = "txtKazeiUriageKingaku3D"
		txtKazeiUriageKingaku3D.ReadOnly = true
		txtKazeiUriageKingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku3D.Size = New System.Drawing.Size(138, 25)
		txtKazeiUriageKingaku3D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku3D.TabIndex = 10
		txtKazeiUriageKingaku3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku3D.Value = New Decimal(New Integer() {0, 0, 0, 0})
		JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		JalnorexLine34.Location = New System.Drawing.Point(394, 0)
		JalnorexLine34.Name = "JalnorexLine34"
		JalnorexLine34.Size = New System.Drawing.Size(1, 93)
		JalnorexLine34.TabIndex = 1969
		JalnorexLine34.TabStop = false
		Appearance6.TextHAlignAsString = "Left"
		Appearance6.TextVAlignAsString = "Middle"
		lblHeaderFudosan2.Appearance = Appearance6
		lblHeaderFudosan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblHeaderFudosan2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
		lblHeaderFudosan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblHeaderFudosan2.Location = New System.Drawing.Point(5, 1)
		lblHeaderFudosan2.Name = "lblHeaderFudosan2"
		lblHeaderFudosan2.Size = New System.Drawing.Size(279, 52)
		lblHeaderFudosan2.TabIndex = 1879
		lblHeaderFudosan2.Text = "(2)不動産所得に係る課税売上高"
		Appearance7.TextHAlignAsString = "Left"
		Appearance7.TextVAlignAsString = "Middle"
		lblKazeiUriageKingaku3.Appearance = Appearance7
		lblKazeiUriageKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblKazeiUriageKingaku3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
		lblKazeiUriageKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblKazeiUriageKingaku3.Location = New System.Drawing.Point(17, 51)
		lblKazeiUriageKingaku3.Name = "lblKazeiUriageKingaku3"
		lblKazeiUriageKingaku3.Size = New System.Drawing.Size(87, 41)
		lblKazeiUriageKingaku3.TabIndex = 1884
		lblKazeiUriageKingaku3.Text = "課税売上高"
		txtKazeiUriageKingaku3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
		txtKazeiUriageKingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku3F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku3F.Location = New System.Drawing.Point(705, 59)
		txtKazeiUriageKingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku3F.Name = "txtKazeiUriageKingaku3F"
		txtKazeiUriageKingaku3F.ReadOnly = true
		txtKazeiUriageKingaku3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku3F.Size = New System.Drawing.Size(137, 25)
		txtKazeiUriageKingaku3F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku3F.TabIndex = 11
		txtKazeiUriageKingaku3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku3F.Value = New Decimal(New Integer() {0, 0, 0, 0})
		Appearance8.TextHAlignAsString = "Center"
		Appearance8.TextVAlignAsString = "Middle"
		lblHeaderKingaku2.Appearance = Appearance8
		lblHeaderKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		lblHeaderKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		lblHeaderKingaku2.JustifyFull = true
		lblHeaderKingaku2.JustifyPaddingLeft = 40
		lblHeaderKingaku2.JustifyPaddingRight = 40
		lblHeaderKingaku2.Location = New System.Drawing.Point(394, 0)
		lblHeaderKingaku2.Name = "lblHeaderKingaku2"
		lblHeaderKingaku2.Size = New System.Drawing.Size(165, 52)
		lblHeaderKingaku2.TabIndex = 1958
		lblHeaderKingaku2.Text = "金額"
		pnlInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		pnlInput3.Controls.Add(txtKazeiUriageKingaku5F)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku4F)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku5D)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku6D)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku4D)
		pnlInput3.Controls.Add(JalnorexLine20)
		pnlInput3.Controls.Add(JalnorexLine17)
		pnlInput3.Controls.Add(JalnorexLine18)
		pnlInput3.Controls.Add(JalnorexLine38)
		pnlInput3.Controls.Add(JalnorexLine60)
		pnlInput3.Controls.Add(JalnorexLine4)
		pnlInput3.Controls.Add(JalnorexLine66)
		pnlInput3.Controls.Add(JalnorexLine1)
		pnlInput3.Controls.Add(JalnorexLine48)
		pnlInput3.Controls.Add(JalnorexLine45)
		pnlInput3.Controls.Add(txtKazeiUriageShotokuName)
		pnlInput3.Controls.Add(lblFx3x1)
		pnlInput3.Controls.Add(lblFx3x2)
		pnlInput3.Controls.Add(lblDx3x2)
		pnlInput3.Controls.Add(lblDx3x1)
		pnlInput3.Controls.Add(JalnorexLine106)
		pnlInput3.Controls.Add(JalnorexLine158)
		pnlInput3.Controls.Add(lblKazeiUriageKingaku5No)
		pnlInput3.Controls.Add(lblHeaderShotokuName3x1)
		pnlInput3.Controls.Add(lblKazeiUriageKingaku6No)
		pnlInput3.Controls.Add(lblKazeiUriageKingaku4No)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku4)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku6F)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku5)
		pnlInput3.Controls.Add(txtKazeiUriageKingaku6)
		pnlInput3.Controls.Add(lblKazeiUriageKingaku4)
		pnlInput3.Controls.Add(lblKazeiUriageKingaku5)
		pnlInput3.Controls.Add(lblKazeiUriageKingaku6)
		pnlInput3.Controls.Add(lblHeaderShotokuName3x2)
		pnlInput3.Controls.Add(lblHeaderKingaku3)
		pnlInput3.Location = New System.Drawing.Point(0, 247)
		pnlInput3.Name = "pnlInput3"
		pnlInput3.Size = New System.Drawing.Size(846, 175)
		pnlInput3.TabIndex = 66
		txtKazeiUriageKingaku5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
		txtKazeiUriageKingaku5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku5F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku5F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku5F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku5F.Location = New System.Drawing.Point(705, 100)
		txtKazeiUriageKingaku5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku5F.Name = "txtKazeiUriageKingaku5F"
		txtKazeiUriageKingaku5F.ReadOnly = true
		txtKazeiUriageKingaku5F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku5F.Size = New System.Drawing.Size(137, 25)
		txtKazeiUriageKingaku5F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku5F.TabIndex = 20
		txtKazeiUriageKingaku5F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku5F.Value = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
		txtKazeiUriageKingaku4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku4F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku4F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku4F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku4F.Location = New System.Drawing.Point(705, 59)
		txtKazeiUriageKingaku4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku4F.Name = "txtKazeiUriageKingaku4F"
		txtKazeiUriageKingaku4F.ReadOnly = true
		txtKazeiUriageKingaku4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku4F.Size = New System.Drawing.Size(137, 25)
		txtKazeiUriageKingaku4F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku4F.TabIndex = 16
		txtKazeiUriageKingaku4F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku4F.Value = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku5D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		txtKazeiUriageKingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		txtKazeiUriageKingaku5D.Location = New System.Drawing.Point(562, 100)
		txtKazeiUriageKingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku5D.Name = "txtKazeiUriageKingaku5D"
		txtKazeiUriageKingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku5D.Size = New System.Drawing.Size(138, 25)
		txtKazeiUriageKingaku5D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku5D.TabIndex = 19
		txtKazeiUriageKingaku5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku5D.Value = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku6D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		txtKazeiUriageKingaku6D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku6D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku6D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		txtKazeiUriageKingaku6D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku6D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku6D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku6D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		txtKazeiUriageKingaku6D.Location = New System.Drawing.Point(563, 141)
		txtKazeiUriageKingaku6D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku6D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku6D.Name = "txtKazeiUriageKingaku6D"
		txtKazeiUriageKingaku6D.ReadOnly = true
		txtKazeiUriageKingaku6D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku6D.Size = New System.Drawing.Size(137, 25)
		txtKazeiUriageKingaku6D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku6D.TabIndex = 23
		txtKazeiUriageKingaku6D.TabStop = false
		txtKazeiUriageKingaku6D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku6D.Value = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		txtKazeiUriageKingaku4D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllData
		txtKazeiUriageKingaku4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		txtKazeiUriageKingaku4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
		txtKazeiUriageKingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		txtKazeiUriageKingaku4D.Location = New System.Drawing.Point(562, 59)
		txtKazeiUriageKingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		txtKazeiUriageKingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		txtKazeiUriageKingaku4D.Name = "txtKazeiUriageKingaku4D"
		txtKazeiUriageKingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.Custom, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		txtKazeiUriageKingaku4D.Size = New System.Drawing.Size(138, 25)
		txtKazeiUriageKingaku4D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonArea.Default, GrapeCity.Win.Input.SpinWrapping.Minimum, True, True, GrapeCity.Win.Input.ButtonPosition.Nearest, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
		txtKazeiUriageKingaku4D.TabIndex = 15
		txtKazeiUriageKingaku4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		txtKazeiUriageKingaku4D.Value = New Decimal(New Integer() {0, 0, 0, 0})
		JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		JalnorexLine20.Location = New System.Drawing.Point(394, 0)
		JalnorexLine20.Name = "JalnorexLine20"
		JalnorexLine20.Size = New System.Drawing.Size(1, 175)
		JalnorexLine20.TabIndex = 1895
		JalnorexLine20.TabStop = false
		JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		JalnorexLine17.Location = New System.Drawing.Point(559, 10)
		JalnorexLine17.Name = "JalnorexLine17"
		JalnorexLine17.Size = New System.Drawing.Size(1, 167)
		JalnorexLine17.TabIndex = 1982
		JalnorexLine17.TabStop = false
		JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		JalnorexLine18.Location = New System.Drawing.Point(702, 9)
		JalnorexLine18.Name = "JalnorexLine18"
		JalnorexLine18.Size = New System.Drawing.Size(1, 164)
		JalnorexLine18.TabIndex = 1983
		JalnorexLine18.TabStop = false
		JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		JalnorexLine38.Dock = System.Windows.Forms.DockStyle.Right
		JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
		JalnorexLine38.LineWidth = 2
		JalnorexLine38.Location = New System.Drawing.Point(844, 2)
		JalnorexLine38.Name = "JalnorexLine38"
		JalnorexLine38.Size = New System.Drawing.Size(2, 171)
		JalnorexLine38.TabIndex = 2001
		JalnorexLine38.TabStop = false
		JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
		JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
    End Sub

End Class
