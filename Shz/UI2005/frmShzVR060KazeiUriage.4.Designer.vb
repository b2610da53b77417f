Imports Jalnorex.Ixvorio.Framework.UI.JalnorexUtilities
Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShzVR060KazeiUriage
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        ' 
        ' txtKazeiUriageZeikomi12
        ' 
        Me.txtKazeiUriageZeikomi12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageZeikomi12.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageZeikomi12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageZeikomi12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi12.Location = New System.Drawing.Point(68, 244)
        Me.txtKazeiUriageZeikomi12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageZeikomi12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageZeikomi12.Name = "txtKazeiUriageZeikomi12"
        Me.txtKazeiUriageZeikomi12.ReadOnly = True
        Me.txtKazeiUriageZeikomi12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageZeikomi12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageZeikomi12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi12.TabIndex = 48
        Me.txtKazeiUriageZeikomi12.TabStop = False
        Me.txtKazeiUriageZeikomi12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageZeikomi12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        ' 
        ' pnlKazeiUriageKariuke11
        ' 
        Me.pnlKazeiUriageKariuke11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiUriageKariuke11.Controls.Add(Me.txtKazeiUriageKariuke11)
        Me.pnlKazeiUriageKariuke11.Controls.Add(Me.lblKazeiUriageKariuke11)
        Me.pnlKazeiUriageKariuke11.Location = New System.Drawing.Point(24, 47)
        Me.pnlKazeiUriageKariuke11.Name = "pnlKazeiUriageKariuke11"
        Me.pnlKazeiUriageKariuke11.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiUriageKariuke11.TabIndex = 44
        ' 
        ' txtKazeiUriageKariuke11
        ' 
        Me.txtKazeiUriageKariuke11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke11.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKariuke11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKariuke11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke11.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiUriageKariuke11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke11.Name = "txtKazeiUriageKariuke11"
        Me.txtKazeiUriageKariuke11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageKariuke11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKariuke11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke11.TabIndex = 44
        Me.txtKazeiUriageKariuke11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKariuke11.Value = Nothing
        ' 
        ' lblKazeiUriageKariuke11
        ' 
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance50.TextHAlignAsString = "Right"
        appearance50.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKariuke11.Appearance = appearance50
        Me.lblKazeiUriageKariuke11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKariuke11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKariuke11.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiUriageKariuke11.Name = "lblKazeiUriageKariuke11"
        Me.lblKazeiUriageKariuke11.Size = New System.Drawing.Size(224, 32)
        Me.lblKazeiUriageKariuke11.TabIndex = 537
        Me.lblKazeiUriageKariuke11.Text = "軽減税率8％分の仮受消費税等"
        ' 
        ' pnlKazeiUriageKariuke12
        ' 
        Me.pnlKazeiUriageKariuke12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiUriageKariuke12.Controls.Add(Me.lblKazeiUriageKariuke12)
        Me.pnlKazeiUriageKariuke12.Controls.Add(Me.txtKazeiUriageKariuke12)
        Me.pnlKazeiUriageKariuke12.Location = New System.Drawing.Point(24, 199)
        Me.pnlKazeiUriageKariuke12.Name = "pnlKazeiUriageKariuke12"
        Me.pnlKazeiUriageKariuke12.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiUriageKariuke12.TabIndex = 47
        ' 
        ' lblKazeiUriageKariuke12
        ' 
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance51.TextHAlignAsString = "Right"
        appearance51.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKariuke12.Appearance = appearance51
        Me.lblKazeiUriageKariuke12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKariuke12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKariuke12.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiUriageKariuke12.Name = "lblKazeiUriageKariuke12"
        Me.lblKazeiUriageKariuke12.Size = New System.Drawing.Size(224, 32)
        Me.lblKazeiUriageKariuke12.TabIndex = 539
        Me.lblKazeiUriageKariuke12.Text = "10％分の仮受消費税等"
        ' 
        ' txtKazeiUriageKariuke12
        ' 
        Me.txtKazeiUriageKariuke12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke12.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKariuke12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKariuke12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke12.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiUriageKariuke12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke12.Name = "txtKazeiUriageKariuke12"
        Me.txtKazeiUriageKariuke12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageKariuke12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKariuke12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke12.TabIndex = 47
        Me.txtKazeiUriageKariuke12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKariuke12.Value = Nothing
        ' 
        ' lblKazeiUriageKingaku12
        ' 
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance53.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku12.Appearance = appearance53
        Me.lblKazeiUriageKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiUriageKingaku12.Location = New System.Drawing.Point(415, 200)
        Me.lblKazeiUriageKingaku12.Name = "lblKazeiUriageKingaku12"
        Me.lblKazeiUriageKingaku12.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiUriageKingaku12.TabIndex = 1896
        Me.lblKazeiUriageKingaku12.Text = "（１円未満の端数切捨て）"
        ' 
        ' txtKazeiUriageZeikomi11
        ' 
        Me.txtKazeiUriageZeikomi11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageZeikomi11.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageZeikomi11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageZeikomi11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageZeikomi11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageZeikomi11.Location = New System.Drawing.Point(68, 92)
        Me.txtKazeiUriageZeikomi11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageZeikomi11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageZeikomi11.Name = "txtKazeiUriageZeikomi11"
        Me.txtKazeiUriageZeikomi11.ReadOnly = True
        Me.txtKazeiUriageZeikomi11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageZeikomi11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageZeikomi11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageZeikomi11.TabIndex = 45
        Me.txtKazeiUriageZeikomi11.TabStop = False
        Me.txtKazeiUriageZeikomi11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageZeikomi11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        ' 
        ' txtKazeiUriageKingaku11
        ' 
        Me.txtKazeiUriageKingaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku11.Location = New System.Drawing.Point(561, 105)
        Me.txtKazeiUriageKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku11.Name = "txtKazeiUriageKingaku11"
        Me.txtKazeiUriageKingaku11.ReadOnly = True
        Me.txtKazeiUriageKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageKingaku11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku11.TabIndex = 46
        Me.txtKazeiUriageKingaku11.TabStop = False
        Me.txtKazeiUriageKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        ' 
        ' pnlInput5
        ' 
        Me.pnlInput5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput5.Controls.Add(Me.JalnorexLine52)
        Me.pnlInput5.Controls.Add(Me.JalnorexLine7)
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
        Me.pnlInput5.Controls.Add(Me.lblKazeiUriageKingaku10)
        Me.pnlInput5.Location = New System.Drawing.Point(0, 617)
        Me.pnlInput5.Name = "pnlInput5"
        Me.pnlInput5.Size = New System.Drawing.Size(846, 41)
        Me.pnlInput5.TabIndex = 68
        ' 
        ' JalnorexLine52
        ' 
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine52.Location = New System.Drawing.Point(415, 0)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine52.TabIndex = 2004
        Me.JalnorexLine52.TabStop = False
        ' 
        ' JalnorexLine7
        ' 
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(844, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 37)
        Me.JalnorexLine7.TabIndex = 2003
        Me.JalnorexLine7.TabStop = False
        ' 
        ' lblKazeiUriageKingaku10No
        ' 
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku10No.Appearance = appearance56
        Me.lblKazeiUriageKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku10No.Location = New System.Drawing.Point(396, 3)
        Me.lblKazeiUriageKingaku10No.Name = "lblKazeiUriageKingaku10No"
        Me.lblKazeiUriageKingaku10No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku10No.TabIndex = 2001
        Me.lblKazeiUriageKingaku10No.Text = "⑩"
        ' 
        ' JalnorexLine55
        ' 
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(2, 50)
        Me.JalnorexLine55.TabIndex = 1999
        Me.JalnorexLine55.TabStop = False
        ' 
        ' JalnorexLine23
        ' 
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(559, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine23.TabIndex = 1981
        Me.JalnorexLine23.TabStop = False
        ' 
        ' JalnorexLine30
        ' 
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(702, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine30.TabIndex = 1980
        Me.JalnorexLine30.TabStop = False
        ' 
        ' JalnorexLine31
        ' 
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(559, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine31.TabIndex = 1979
        Me.JalnorexLine31.TabStop = False
        ' 
        ' txtKazeiUriageKingaku10F
        ' 
        Me.txtKazeiUriageKingaku10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku10F.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku10F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10F.Location = New System.Drawing.Point(705, 8)
        Me.txtKazeiUriageKingaku10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku10F.Name = "txtKazeiUriageKingaku10F"
        Me.txtKazeiUriageKingaku10F.ReadOnly = True
        Me.txtKazeiUriageKingaku10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageKingaku10F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku10F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10F.TabIndex = 40
        Me.txtKazeiUriageKingaku10F.TabStop = False
        Me.txtKazeiUriageKingaku10F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku10F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        ' 
        ' JalnorexLine25
        ' 
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(394, 1)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine25.TabIndex = 1942
        Me.JalnorexLine25.TabStop = False
        ' 
        ' JalnorexLine374
        ' 
        Me.JalnorexLine374.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine374.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine374.LineWidth = 2
        Me.JalnorexLine374.Location = New System.Drawing.Point(0, 39)
        Me.JalnorexLine374.Name = "JalnorexLine374"
        Me.JalnorexLine374.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine374.TabIndex = 38
        Me.JalnorexLine374.TabStop = False
        ' 
        ' JalnorexLine375
        ' 
        Me.JalnorexLine375.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine375.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine375.LineWidth = 2
        Me.JalnorexLine375.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine375.Name = "JalnorexLine375"
        Me.JalnorexLine375.Size = New System.Drawing.Size(846, 2)
        Me.JalnorexLine375.TabIndex = 3
        Me.JalnorexLine375.TabStop = False
        ' 
        ' txtKazeiUriageKingaku10
        ' 
        Me.txtKazeiUriageKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10.Location = New System.Drawing.Point(418, 8)
        Me.txtKazeiUriageKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku10.Name = "txtKazeiUriageKingaku10"
        Me.txtKazeiUriageKingaku10.ReadOnly = True
        Me.txtKazeiUriageKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageKingaku10.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10.TabIndex = 37
        Me.txtKazeiUriageKingaku10.TabStop = False
        Me.txtKazeiUriageKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        ' 
        ' txtKazeiUriageKingaku10D
        ' 
        Me.txtKazeiUriageKingaku10D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku10D.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtKazeiUriageKingaku10D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku10D.Location = New System.Drawing.Point(562, 8)
        Me.txtKazeiUriageKingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku10D.Name = "txtKazeiUriageKingaku10D"
        Me.txtKazeiUriageKingaku10D.ReadOnly = True
        Me.txtKazeiUriageKingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.ToggleCalculator, GrapeCity.Win.Input.KeyActions.SetFocusToNextControl, GrapeCity.Win.Input.KeyActions.SetFocusToPreviousControl})
        Me.txtKazeiUriageKingaku10D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10D.TabIndex = 39
        Me.txtKazeiUriageKingaku10D.TabStop = False
        Me.txtKazeiUriageKingaku10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku10D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        ' 
        ' lblKazeiUriageKingaku10
        ' 
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance60.TextHAlignAsString = "Left"
        appearance60.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku10.Appearance = appearance60
        Me.lblKazeiUriageKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku10.JustifyPaddingLeft = 50
        Me.lblKazeiUriageKingaku10.JustifyPaddingRight = 50
        Me.lblKazeiUriageKingaku10.Location = New System.Drawing.Point(5, 1)
        Me.lblKazeiUriageKingaku10.Name = "lblKazeiUriageKingaku10"
        Me.lblKazeiUriageKingaku10.Size = New System.Drawing.Size(387, 42)
        Me.lblKazeiUriageKingaku10.TabIndex = 1811
        Me.lblKazeiUriageKingaku10.Text = "(5)課税売上高の合計額（①＋②＋③＋⑥＋⑨）"
        ' 
        ' pnlInput2
        ' 
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.lblFx2x1)
        Me.pnlInput2.Controls.Add(Me.lblFx2x2)
        Me.pnlInput2.Controls.Add(Me.lblDx2x2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.lblDx2x1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine104)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageKingaku3No)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageKingaku3)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageKingaku3D)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput2.Controls.Add(Me.lblHeaderFudosan2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiUriageKingaku3)
        Me.pnlInput2.Controls.Add(Me.txtKazeiUriageKingaku3F)
        Me.pnlInput2.Controls.Add(Me.lblHeaderKingaku2)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 144)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(846, 93)
        Me.pnlInput2.TabIndex = 65
        ' 
        ' JalnorexLine47
        ' 
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(287, 1)
        Me.JalnorexLine47.TabIndex = 1962
        Me.JalnorexLine47.TabStop = False
        ' 
        ' JalnorexLine12
        ' 
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(844, 2)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 89)
        Me.JalnorexLine12.TabIndex = 1995
        Me.JalnorexLine12.TabStop = False
        ' 
        ' JalnorexLine2
        ' 
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(702, 9)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine2.TabIndex = 1978
        Me.JalnorexLine2.TabStop = False
        ' 
        ' JalnorexLine27
        ' 
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(559, 10)
    End Sub

End Class
