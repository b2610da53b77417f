Partial Class frmShz10PerKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiUriageZeikomi11
        '
        Me.txtKazeiUriageZeikomi11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageZeikomi11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageZeikomi11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageZeikomi11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi11.Location = New System.Drawing.Point(68, 92)
        Me.txtKazeiUriageZeikomi11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageZeikomi11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageZeikomi11.Name = "txtKazeiUriageZeikomi11"
        Me.txtKazeiUriageZeikomi11.ReadOnly = True
        Me.txtKazeiUriageZeikomi11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageZeikomi11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageZeikomi11.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi11.TabIndex = 42
        Me.txtKazeiUriageZeikomi11.TabStop = False
        Me.txtKazeiUriageZeikomi11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageZeikomi11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku11x1
        '
        Me.lblKazeiUriageKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku11x1.Location = New System.Drawing.Point(8, 134)
        Me.lblKazeiUriageKingaku11x1.Name = "lblKazeiUriageKingaku11x1"
        Me.lblKazeiUriageKingaku11x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiUriageKingaku11x1.TabIndex = 1815
        Me.lblKazeiUriageKingaku11x1.Text = "　税抜経理方式によっている場合、⑩旧税率6.3%適用"
        '
        'txtKazeiUriageZeikomi12
        '
        Me.txtKazeiUriageZeikomi12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageZeikomi12.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageZeikomi12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageZeikomi12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi12.Location = New System.Drawing.Point(68, 244)
        Me.txtKazeiUriageZeikomi12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageZeikomi12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageZeikomi12.Name = "txtKazeiUriageZeikomi12"
        Me.txtKazeiUriageZeikomi12.ReadOnly = True
        Me.txtKazeiUriageZeikomi12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageZeikomi12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageZeikomi12.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi12.TabIndex = 45
        Me.txtKazeiUriageZeikomi12.TabStop = False
        Me.txtKazeiUriageZeikomi12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageZeikomi12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku11
        '
        Me.txtKazeiUriageKingaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku11.Location = New System.Drawing.Point(633, 105)
        Me.txtKazeiUriageKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku11.Name = "txtKazeiUriageKingaku11"
        Me.txtKazeiUriageKingaku11.ReadOnly = True
        Me.txtKazeiUriageKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku11.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku11.TabIndex = 43
        Me.txtKazeiUriageKingaku11.TabStop = False
        Me.txtKazeiUriageKingaku11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku12
        '
        Me.txtKazeiUriageKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku12.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12.Location = New System.Drawing.Point(633, 257)
        Me.txtKazeiUriageKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku12.Name = "txtKazeiUriageKingaku12"
        Me.txtKazeiUriageKingaku12.ReadOnly = True
        Me.txtKazeiUriageKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku12.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12.TabIndex = 46
        Me.txtKazeiUriageKingaku12.TabStop = False
        Me.txtKazeiUriageKingaku12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlInput5
        '
        Me.pnlInput5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput5.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine58)
        Me.pnlInput5.Controls.Add(Me.lblKazeiUriageKingaku10No)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput5.Controls.Add(Me.txtKazeiUriageKingaku10F)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine374)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine375)
        Me.pnlInput5.Controls.Add(Me.txtKazeiUriageKingaku10)
        Me.pnlInput5.Controls.Add(Me.txtKazeiUriageKingaku10D)
        Me.pnlInput5.Controls.Add(Me.txtKazeiUriageKingaku10E)
        Me.pnlInput5.Controls.Add(Me.lblKazeiUriageKingaku10)
        Me.pnlInput5.Location = New System.Drawing.Point(0, 709)
        Me.pnlInput5.Name = "pnlInput5"
        Me.pnlInput5.Size = New System.Drawing.Size(989, 41)
        Me.pnlInput5.TabIndex = 68
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine52.Location = New System.Drawing.Point(415, 0)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine52.TabIndex = 2004
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(987, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine7.TabIndex = 2003
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine58.Location = New System.Drawing.Point(559, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine58.TabIndex = 2002
        Me.JalnorexLine58.TabStop = False
        '
        'lblKazeiUriageKingaku10No
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku10No.Appearance = Appearance96
        Me.lblKazeiUriageKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku10No.Location = New System.Drawing.Point(397, 3)
        Me.lblKazeiUriageKingaku10No.Name = "lblKazeiUriageKingaku10No"
        Me.lblKazeiUriageKingaku10No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku10No.TabIndex = 2001
        Me.lblKazeiUriageKingaku10No.Text = "⑩"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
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
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine23.Location = New System.Drawing.Point(702, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine23.TabIndex = 1981
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine30.Location = New System.Drawing.Point(845, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine30.TabIndex = 1980
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine31.Location = New System.Drawing.Point(559, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine31.TabIndex = 1979
        Me.JalnorexLine31.TabStop = False
        '
        'txtKazeiUriageKingaku10F
        '
        Me.txtKazeiUriageKingaku10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku10F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku10F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10F.Location = New System.Drawing.Point(848, 8)
        Me.txtKazeiUriageKingaku10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku10F.Name = "txtKazeiUriageKingaku10F"
        Me.txtKazeiUriageKingaku10F.ReadOnly = True
        Me.txtKazeiUriageKingaku10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku10F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku10F.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10F.TabIndex = 40
        Me.txtKazeiUriageKingaku10F.TabStop = False
        Me.txtKazeiUriageKingaku10F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku10F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine25.Location = New System.Drawing.Point(394, 1)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine25.TabIndex = 1942
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine374
        '
        Me.JalnorexLine374.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine374.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Thin
        Me.JalnorexLine374.LineWidth = 2
        Me.JalnorexLine374.Location = New System.Drawing.Point(0, 39)
        Me.JalnorexLine374.Name = "JalnorexLine374"
        Me.JalnorexLine374.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine374.TabIndex = 38
        Me.JalnorexLine374.TabStop = False
        '
        'JalnorexLine375
        '
        Me.JalnorexLine375.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine375.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Thin
        Me.JalnorexLine375.LineWidth = 2
        Me.JalnorexLine375.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine375.Name = "JalnorexLine375"
        Me.JalnorexLine375.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine375.TabIndex = 3
        Me.JalnorexLine375.TabStop = False
        '
        'txtKazeiUriageKingaku10
        '
        Me.txtKazeiUriageKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10.Location = New System.Drawing.Point(418, 8)
        Me.txtKazeiUriageKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku10.Name = "txtKazeiUriageKingaku10"
        Me.txtKazeiUriageKingaku10.ReadOnly = True
        Me.txtKazeiUriageKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku10.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku10.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10.TabIndex = 37
        Me.txtKazeiUriageKingaku10.TabStop = False
        Me.txtKazeiUriageKingaku10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku10D
        '
        Me.txtKazeiUriageKingaku10D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku10D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku10D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10D.Location = New System.Drawing.Point(561, 8)
        Me.txtKazeiUriageKingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku10D.Name = "txtKazeiUriageKingaku10D"
        Me.txtKazeiUriageKingaku10D.ReadOnly = True
        Me.txtKazeiUriageKingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku10D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiUriageKingaku10D.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10D.TabIndex = 38
        Me.txtKazeiUriageKingaku10D.TabStop = False
        Me.txtKazeiUriageKingaku10D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku10D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku10E
        '
        Me.txtKazeiUriageKingaku10E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku10E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku10E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku10E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10E.Location = New System.Drawing.Point(705, 8)
        Me.txtKazeiUriageKingaku10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku10E.Name = "txtKazeiUriageKingaku10E"
        Me.txtKazeiUriageKingaku10E.ReadOnly = True
        Me.txtKazeiUriageKingaku10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku10E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku10E.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.AllowSpin), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10E.TabIndex = 39
        Me.txtKazeiUriageKingaku10E.TabStop = False
        Me.txtKazeiUriageKingaku10E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku10E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku10
        '
        Appearance95.TextHAlignAsString = "Left"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku10.Appearance = Appearance95
        Me.lblKazeiUriageKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku10.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        Me.lblKazeiUriageKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku10.JustifyPaddingLeft = 50
        Me.lblKazeiUriageKingaku10.JustifyPaddingRight = 50
        Me.lblKazeiUriageKingaku10.Location = New System.Drawing.Point(5, 1)
        Me.lblKazeiUriageKingaku10.Name = "lblKazeiUriageKingaku10"
        Me.lblKazeiUriageKingaku10.Size = New System.Drawing.Size(387, 42)
        Me.lblKazeiUriageKingaku10.TabIndex = 1811
        Me.lblKazeiUriageKingaku10.Text = "(5)課税売上高の合計額（①＋②＋③＋⑥＋⑨）"
        '
        'pnlInput2
        '
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.lbl1001x2)
        Me.pnlInput2.Controls.Add(Me.lbl0930x2)
        Me.pnlInput2.Controls.Add(Me.lblFx2x1)
        Me.pnlInput2.Controls.Add(Me.lblFx2x2)
        Me.pnlInput2.Controls.Add(Me.lblEx2x2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.lblEx2x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput2.Controls.Add(Me.lblDx2x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine104)
        Me.pnlInput2.Controls.Add(Me.lblDx2x2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageKingaku3No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageKingaku3)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageKingaku3D)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageKingaku3E)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput2.Controls.Add(Me.lblHeaderFudosan2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageKingaku3)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageKingaku3F)
        Me.pnlInput2.Controls.Add(Me.lblHeaderKingaku2)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 167)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(989, 116)
        Me.pnlInput2.TabIndex = 65
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal_Thin
        Me.JalnorexLine47.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine47.TabIndex = 1962
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(987, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 131)
        Me.JalnorexLine12.TabIndex = 1995
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine2.Location = New System.Drawing.Point(845, 32)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine2.TabIndex = 1978
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine27.Location = New System.Drawing.Point(702, 10)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 112)
        Me.JalnorexLine27.TabIndex = 1970
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine26.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine26.TabIndex = 1971
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
        Me.JalnorexLine61.Location = New System.Drawing.Point(415, 73)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine61.TabIndex = 1994
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical_Thin
    End Sub

End Class
