Partial Public Class frmShzVR060KazeiUriage
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine60.Location = New System.Drawing.Point(415, 51)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine60.TabIndex = 2000
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 132)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine4.TabIndex = 1886
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 50)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine66.TabIndex = 63
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 91)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(845, 1)
        Me.JalnorexLine1.TabIndex = 1885
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(287, 1)
        Me.JalnorexLine48.TabIndex = 1973
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(2, 240)
        Me.JalnorexLine45.TabIndex = 1998
        Me.JalnorexLine45.TabStop = False
        '
        'txtKazeiUriageShotokuName
        '
        Me.txtKazeiUriageShotokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageShotokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageShotokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiUriageShotokuName.Location = New System.Drawing.Point(46, 12)
        Me.txtKazeiUriageShotokuName.MaxLength = 6
        Me.txtKazeiUriageShotokuName.Name = "txtKazeiUriageShotokuName"
        Me.txtKazeiUriageShotokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageShotokuName.Size = New System.Drawing.Size(73, 25)
        Me.txtKazeiUriageShotokuName.TabIndex = 12
        Me.txtKazeiUriageShotokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiUriageShotokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblFx3x1
        '
        Appearance247.TextHAlignAsString = "Center"
        Appearance247.TextVAlignAsString = "Bottom"
        Me.lblFx3x1.Appearance = Appearance247
        Me.lblFx3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx3x1.JustifyFull = True
        Me.lblFx3x1.Location = New System.Drawing.Point(711, 9)
        Me.lblFx3x1.Name = "lblFx3x1"
        Me.lblFx3x1.Size = New System.Drawing.Size(129, 20)
        Me.lblFx3x1.TabIndex = 1995
        Me.lblFx3x1.Text = "うち標準税率"
        '
        'lblFx3x2
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFx3x2.Appearance = Appearance5
        Me.lblFx3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx3x2.Location = New System.Drawing.Point(740, 29)
        Me.lblFx3x2.Name = "lblFx3x2"
        Me.lblFx3x2.Size = New System.Drawing.Size(100, 20)
        Me.lblFx3x2.TabIndex = 1994
        Me.lblFx3x2.Text = "7.8％適用分"
        '
        'lblDx3x2
        '
        Appearance172.TextHAlignAsString = "Right"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblDx3x2.Appearance = Appearance172
        Me.lblDx3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx3x2.Location = New System.Drawing.Point(597, 29)
        Me.lblDx3x2.Name = "lblDx3x2"
        Me.lblDx3x2.Size = New System.Drawing.Size(100, 20)
        Me.lblDx3x2.TabIndex = 1993
        Me.lblDx3x2.Text = "6.24％適用分"
        '
        'lblDx3x1
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Bottom"
        Me.lblDx3x1.Appearance = Appearance38
        Me.lblDx3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx3x1.JustifyFull = True
        Me.lblDx3x1.Location = New System.Drawing.Point(568, 9)
        Me.lblDx3x1.Name = "lblDx3x1"
        Me.lblDx3x1.Size = New System.Drawing.Size(129, 20)
        Me.lblDx3x1.TabIndex = 1992
        Me.lblDx3x1.Text = "うち軽減税率"
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine106.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine106.TabIndex = 1878
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine158.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine158.LineWidth = 2
        Me.JalnorexLine158.Location = New System.Drawing.Point(0, 173)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine158.TabIndex = 38
        Me.JalnorexLine158.TabStop = False
        '
        'lblKazeiUriageKingaku5No
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku5No.Appearance = Appearance176
        Me.lblKazeiUriageKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5No.Location = New System.Drawing.Point(396, 96)
        Me.lblKazeiUriageKingaku5No.Name = "lblKazeiUriageKingaku5No"
        Me.lblKazeiUriageKingaku5No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku5No.TabIndex = 11
        Me.lblKazeiUriageKingaku5No.Text = "⑤"
        '
        'lblHeaderShotokuName3x1
        '
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblHeaderShotokuName3x1.Appearance = Appearance28
        Me.lblHeaderShotokuName3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShotokuName3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderShotokuName3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShotokuName3x1.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderShotokuName3x1.Name = "lblHeaderShotokuName3x1"
        Me.lblHeaderShotokuName3x1.Size = New System.Drawing.Size(58, 49)
        Me.lblHeaderShotokuName3x1.TabIndex = 1951
        Me.lblHeaderShotokuName3x1.Text = "(3)("
        '
        'lblKazeiUriageKingaku6No
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku6No.Appearance = Appearance29
        Me.lblKazeiUriageKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6No.Location = New System.Drawing.Point(396, 137)
        Me.lblKazeiUriageKingaku6No.Name = "lblKazeiUriageKingaku6No"
        Me.lblKazeiUriageKingaku6No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku6No.TabIndex = 18
        Me.lblKazeiUriageKingaku6No.Text = "⑥"
        '
        'lblKazeiUriageKingaku4No
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku4No.Appearance = Appearance30
        Me.lblKazeiUriageKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku4No.Location = New System.Drawing.Point(396, 55)
        Me.lblKazeiUriageKingaku4No.Name = "lblKazeiUriageKingaku4No"
        Me.lblKazeiUriageKingaku4No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku4No.TabIndex = 33
        Me.lblKazeiUriageKingaku4No.Text = "④"
        '
        'txtKazeiUriageKingaku4
        '
        Me.txtKazeiUriageKingaku4.CalculateValue = CType(0, Decimal)
        Me.txtKazeiUriageKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiUriageKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4.Location = New System.Drawing.Point(418, 59)
        Me.txtKazeiUriageKingaku4.MaxValue = CType(99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku4.MinValue = CType(-99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku4.Name = "txtKazeiUriageKingaku4"
        Me.txtKazeiUriageKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku4.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4.TabIndex = 13
        Me.txtKazeiUriageKingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku4.Value = CType(0, Decimal)
        '
        'txtKazeiUriageKingaku6F
        '
        Me.txtKazeiUriageKingaku6F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6F.CalculateValue = CType(0, Decimal)
        Me.txtKazeiUriageKingaku6F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiUriageKingaku6F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku6F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6F.Location = New System.Drawing.Point(705, 141)
        Me.txtKazeiUriageKingaku6F.MaxValue = CType(99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku6F.MinValue = CType(-99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku6F.Name = "txtKazeiUriageKingaku6F"
        Me.txtKazeiUriageKingaku6F.ReadOnly = True
        Me.txtKazeiUriageKingaku6F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku6F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku6F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6F.TabIndex = 24
        Me.txtKazeiUriageKingaku6F.TabStop = False
        Me.txtKazeiUriageKingaku6F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku6F.Value = CType(0, Decimal)
        '
        'txtKazeiUriageKingaku5
        '
        Me.txtKazeiUriageKingaku5.CalculateValue = CType(0, Decimal)
        Me.txtKazeiUriageKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiUriageKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku5.Location = New System.Drawing.Point(418, 100)
        Me.txtKazeiUriageKingaku5.MaxValue = CType(99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku5.MinValue = CType(-99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku5.Name = "txtKazeiUriageKingaku5"
        Me.txtKazeiUriageKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku5.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku5.TabIndex = 17
        Me.txtKazeiUriageKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku5.Value = CType(0, Decimal)
        '
        'txtKazeiUriageKingaku6
        '
        Me.txtKazeiUriageKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6.CalculateValue = CType(0, Decimal)
        Me.txtKazeiUriageKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiUriageKingaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6.Location = New System.Drawing.Point(418, 141)
        Me.txtKazeiUriageKingaku6.MaxValue = CType(99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku6.MinValue = CType(-99999999999999R, Decimal)
        Me.txtKazeiUriageKingaku6.Name = "txtKazeiUriageKingaku6"
        Me.txtKazeiUriageKingaku6.ReadOnly = True
        Me.txtKazeiUriageKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku6.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6.TabIndex = 21
        Me.txtKazeiUriageKingaku6.TabStop = False
        Me.txtKazeiUriageKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku6.Value = CType(0, Decimal)
        '
        'lblKazeiUriageKingaku4
        '
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku4.Appearance = Appearance22
        Me.lblKazeiUriageKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku4.Location = New System.Drawing.Point(17, 51)
        Me.lblKazeiUriageKingaku4.Name = "lblKazeiUriageKingaku4"
        Me.lblKazeiUriageKingaku4.Size = New System.Drawing.Size(252, 42)
        Me.lblKazeiUriageKingaku4.TabIndex = 1780
        Me.lblKazeiUriageKingaku4.Text = "損益計算書の収入金額"
        '
        'lblKazeiUriageKingaku5
        '
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku5.Appearance = Appearance23
        Me.lblKazeiUriageKingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5.Location = New System.Drawing.Point(17, 92)
        Me.lblKazeiUriageKingaku5.Name = "lblKazeiUriageKingaku5"
        Me.lblKazeiUriageKingaku5.Size = New System.Drawing.Size(279, 42)
        Me.lblKazeiUriageKingaku5.TabIndex = 1780
        Me.lblKazeiUriageKingaku5.Text = "④のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku6
        '
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku6.Appearance = Appearance24
        Me.lblKazeiUriageKingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6.Location = New System.Drawing.Point(17, 133)
        Me.lblKazeiUriageKingaku6.Name = "lblKazeiUriageKingaku6"
        Me.lblKazeiUriageKingaku6.Size = New System.Drawing.Size(244, 41)
        Me.lblKazeiUriageKingaku6.TabIndex = 1780
        Me.lblKazeiUriageKingaku6.Text = "差引課税売上高（④－⑤）"
        '
        'lblHeaderShotokuName3x2
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHeaderShotokuName3x2.Appearance = Appearance2
        Me.lblHeaderShotokuName3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShotokuName3x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderShotokuName3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShotokuName3x2.Location = New System.Drawing.Point(124, 1)
        Me.lblHeaderShotokuName3x2.Name = "lblHeaderShotokuName3x2"
        Me.lblHeaderShotokuName3x2.Size = New System.Drawing.Size(184, 49)
        Me.lblHeaderShotokuName3x2.TabIndex = 1874
        Me.lblHeaderShotokuName3x2.Text = "）所得に係る課税売上高"
        '
        'lblHeaderKingaku3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku3.Appearance = Appearance3
        Me.lblHeaderKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku3.JustifyFull = True
        Me.lblHeaderKingaku3.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku3.JustifyPaddingRight = 40
        Me.lblHeaderKingaku3.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku3.Name = "lblHeaderKingaku3"
        Me.lblHeaderKingaku3.Size = New System.Drawing.Size(165, 52)
        Me.lblHeaderKingaku3.TabIndex = 1889
        Me.lblHeaderKingaku3.Text = "金額"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.pnlInput3)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.pnlInput5)
        Me.pnlBase.Controls.Add(Me.pnlInput6)
        Me.pnlBase.Controls.Add(Me.pnlInput4)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Location = New System.Drawing.Point(4, 64)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(865, 442)
        Me.pnlBase.TabIndex = 74
        '
        'frmShzVR060KazeiUriage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmShzVR060KazeiUriage"
        Me.Size = New System.Drawing.Size(873, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku1F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput4.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku8F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput6.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageZeikomi12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiUriageKariuke11.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKazeiUriageKariuke12.ResumeLayout(False)
        CType(Me.txtKazeiUriageKariuke12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageZeikomi11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput5.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku3F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3.ResumeLayout(False)
        CType(Me.txtKazeiUriageKingaku5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
