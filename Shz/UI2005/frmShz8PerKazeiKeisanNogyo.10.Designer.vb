Partial Public Class frmShz8PerKazeiKeisanNogyo

	Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

	'フォームをデザイナーで変更するには、以下のプロシージャを使用します。  
	'コード エディターを使って変更しないでください。

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart11()
		Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		'
		'txtNogyoKazei16D
		'
		Me.txtNogyoKazei16D.Location = New System.Drawing.Point(605, 771)
		Me.txtNogyoKazei16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei16D.Name = "txtNogyoKazei16D"
		Me.txtNogyoKazei16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei16D.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei16D.TabIndex = 69
		Me.txtNogyoKazei16D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei16D.Value = Nothing
		'
		'txtNogyoKazei16C
		'
		Me.txtNogyoKazei16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei16C.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei16C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei16C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei16C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei16C.Location = New System.Drawing.Point(462, 771)
		Me.txtNogyoKazei16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei16C.Name = "txtNogyoKazei16C"
		Me.txtNogyoKazei16C.ReadOnly = True
		Me.txtNogyoKazei16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei16C.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei16C.TabIndex = 68
		Me.txtNogyoKazei16C.TabStop = False
		Me.txtNogyoKazei16C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei16C.Value = Nothing
		'
		'JalnorexLine58
		'
		Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalLine
		Me.JalnorexLine58.Location = New System.Drawing.Point(317, 763)
		Me.JalnorexLine58.Name = "JalnorexLine58"
		Me.JalnorexLine58.Size = New System.Drawing.Size(142, 40)
		Me.JalnorexLine58.TabIndex = 1050
		Me.JalnorexLine58.TabStop = False
		'
		'txtNogyoKazei16A
		'
		Me.txtNogyoKazei16A.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei16A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei16A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei16A.Location = New System.Drawing.Point(176, 771)
		Me.txtNogyoKazei16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei16A.Name = "txtNogyoKazei16A"
		Me.txtNogyoKazei16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei16A.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei16A.TabIndex = 67
		Me.txtNogyoKazei16A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei16A.Value = Nothing
		'
		'lblNogyoKazei16x2
		'
		Appearance57.TextHAlignAsString = "Center"
		Appearance57.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei16x2.Appearance = Appearance57
		Me.lblNogyoKazei16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNogyoKazei16x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei16x2.Location = New System.Drawing.Point(152, 763)
		Me.lblNogyoKazei16x2.Name = "lblNogyoKazei16x2"
		Me.lblNogyoKazei16x2.Size = New System.Drawing.Size(21, 40)
		Me.lblNogyoKazei16x2.TabIndex = 1048
		Me.lblNogyoKazei16x2.Text = "⑯"
		'
		'lblNogyoKazei16x1
		'
		Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Appearance58.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei16x1.Appearance = Appearance58
		Me.lblNogyoKazei16x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei16x1.JustifyFull = True
		Me.lblNogyoKazei16x1.JustifyPaddingLeft = 2
		Me.lblNogyoKazei16x1.JustifyPaddingRight = 2
		Me.lblNogyoKazei16x1.Location = New System.Drawing.Point(28, 763)
		Me.lblNogyoKazei16x1.Name = "lblNogyoKazei16x1"
		Me.lblNogyoKazei16x1.Size = New System.Drawing.Size(123, 40)
		Me.lblNogyoKazei16x1.TabIndex = 1047
		Me.lblNogyoKazei16x1.Text = "修繕費"
		'
		'JalnorexLine55
		'
		Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalLine
		Me.JalnorexLine55.Location = New System.Drawing.Point(317, 722)
		Me.JalnorexLine55.Name = "JalnorexLine55"
		Me.JalnorexLine55.Size = New System.Drawing.Size(142, 40)
		Me.JalnorexLine55.TabIndex = 1044
		Me.JalnorexLine55.TabStop = False
		'
		'txtNogyoKazei15C
		'
		Me.txtNogyoKazei15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei15C.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei15C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei15C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei15C.Location = New System.Drawing.Point(462, 730)
		Me.txtNogyoKazei15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei15C.Name = "txtNogyoKazei15C"
		Me.txtNogyoKazei15C.ReadOnly = True
		Me.txtNogyoKazei15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei15C.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei15C.TabIndex = 64
		Me.txtNogyoKazei15C.TabStop = False
		Me.txtNogyoKazei15C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei15C.Value = Nothing
		'
		'txtNogyoKazei15A
		'
		Me.txtNogyoKazei15A.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei15A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei15A.Location = New System.Drawing.Point(176, 730)
		Me.txtNogyoKazei15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei15A.Name = "txtNogyoKazei15A"
		Me.txtNogyoKazei15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei15A.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei15A.TabIndex = 63
		Me.txtNogyoKazei15A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei15A.Value = Nothing
		'
		'lblNogyoKazei15x2
		'
		Appearance51.TextHAlignAsString = "Center"
		Appearance51.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei15x2.Appearance = Appearance51
		Me.lblNogyoKazei15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNogyoKazei15x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei15x2.Location = New System.Drawing.Point(152, 722)
		Me.lblNogyoKazei15x2.Name = "lblNogyoKazei15x2"
		Me.lblNogyoKazei15x2.Size = New System.Drawing.Size(21, 40)
		Me.lblNogyoKazei15x2.TabIndex = 1041
		Me.lblNogyoKazei15x2.Text = "⑮"
		'
		'lblNogyoKazei15x1
		'
		Appearance53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Appearance53.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei15x1.Appearance = Appearance53
		Me.lblNogyoKazei15x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei15x1.JustifyFull = True
		Me.lblNogyoKazei15x1.JustifyPaddingLeft = 2
		Me.lblNogyoKazei15x1.JustifyPaddingRight = 2
		Me.lblNogyoKazei15x1.Location = New System.Drawing.Point(28, 722)
		Me.lblNogyoKazei15x1.Name = "lblNogyoKazei15x1"
		Me.lblNogyoKazei15x1.Size = New System.Drawing.Size(123, 40)
		Me.lblNogyoKazei15x1.TabIndex = 1040
		Me.lblNogyoKazei15x1.Text = "諸材料費"
		'
		'txtNogyoKazei14E
		'
		Me.txtNogyoKazei14E.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei14E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei14E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei14E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei14E.Location = New System.Drawing.Point(748, 689)
		Me.txtNogyoKazei14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei14E.Name = "txtNogyoKazei14E"
		Me.txtNogyoKazei14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei14E.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14E.TabIndex = 62
		Me.txtNogyoKazei14E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei14E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei14E.Value = Nothing
		'
		'txtNogyoKazei14D
		'
		Me.txtNogyoKazei14D.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei14D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei14D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei14D.Location = New System.Drawing.Point(605, 689)
		Me.txtNogyoKazei14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei14D.Name = "txtNogyoKazei14D"
		Me.txtNogyoKazei14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei14D.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14D.TabIndex = 61
		Me.txtNogyoKazei14D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei14D.Value = Nothing
		'
		'txtNogyoKazei14C
		'
		Me.txtNogyoKazei14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei14C.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei14C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei14C.Location = New System.Drawing.Point(462, 689)
		Me.txtNogyoKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei14C.Name = "txtNogyoKazei14C"
		Me.txtNogyoKazei14C.ReadOnly = True
		Me.txtNogyoKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei14C.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14C.TabIndex = 60
		Me.txtNogyoKazei14C.TabStop = False
		Me.txtNogyoKazei14C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei14C.Value = Nothing
		'
		'txtNogyoKazei14A
		'
		Me.txtNogyoKazei14A.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei14A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei14A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei14A.Location = New System.Drawing.Point(176, 689)
		Me.txtNogyoKazei14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei14A.Name = "txtNogyoKazei14A"
		Me.txtNogyoKazei14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei14A.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei14A.TabIndex = 59
		Me.txtNogyoKazei14A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei14A.Value = Nothing
		'
		'lblNogyoKazei14x2
		'
		Appearance59.TextHAlignAsString = "Center"
		Appearance59.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei14x2.Appearance = Appearance59
		Me.lblNogyoKazei14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNogyoKazei14x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei14x2.Location = New System.Drawing.Point(152, 681)
		Me.lblNogyoKazei14x2.Name = "lblNogyoKazei14x2"
		Me.lblNogyoKazei14x2.Size = New System.Drawing.Size(21, 40)
		Me.lblNogyoKazei14x2.TabIndex = 1034
		Me.lblNogyoKazei14x2.Text = "⑭"
		'
		'lblNogyoKazei14x1
		'
		Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Appearance52.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei14x1.Appearance = Appearance52
		Me.lblNogyoKazei14x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei14x1.JustifyFull = True
		Me.lblNogyoKazei14x1.JustifyPaddingLeft = 2
		Me.lblNogyoKazei14x1.JustifyPaddingRight = 2
		Me.lblNogyoKazei14x1.Location = New System.Drawing.Point(28, 681)
		Me.lblNogyoKazei14x1.Name = "lblNogyoKazei14x1"
		Me.lblNogyoKazei14x1.Size = New System.Drawing.Size(123, 40)
		Me.lblNogyoKazei14x1.TabIndex = 1033
		Me.lblNogyoKazei14x1.Text = "農薬・衛生費"
		'
		'txtNogyoKazei13E
		'
		Me.txtNogyoKazei13E.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei13E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei13E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei13E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei13E.Location = New System.Drawing.Point(748, 648)
		Me.txtNogyoKazei13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei13E.Name = "txtNogyoKazei13E"
		Me.txtNogyoKazei13E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei13E.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei13E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13E.TabIndex = 58
		Me.txtNogyoKazei13E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei13E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei13E.Value = Nothing
		'
		'txtNogyoKazei13D
		'
		Me.txtNogyoKazei13D.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei13D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei13D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei13D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei13D.Location = New System.Drawing.Point(605, 648)
		Me.txtNogyoKazei13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei13D.Name = "txtNogyoKazei13D"
		Me.txtNogyoKazei13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei13D.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13D.TabIndex = 57
		Me.txtNogyoKazei13D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei13D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei13D.Value = Nothing
		'
		'txtNogyoKazei13C
		'
		Me.txtNogyoKazei13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei13C.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei13C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei13C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei13C.Location = New System.Drawing.Point(462, 648)
		Me.txtNogyoKazei13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei13C.Name = "txtNogyoKazei13C"
		Me.txtNogyoKazei13C.ReadOnly = True
		Me.txtNogyoKazei13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei13C.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13C.TabIndex = 56
		Me.txtNogyoKazei13C.TabStop = False
		Me.txtNogyoKazei13C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei13C.Value = Nothing
		'
		'txtNogyoKazei13A
		'
		Me.txtNogyoKazei13A.CalculateValue = CType(0, Decimal)
		Me.txtNogyoKazei13A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNogyoKazei13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei13A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei13A.Location = New System.Drawing.Point(176, 648)
		Me.txtNogyoKazei13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei13A.Name = "txtNogyoKazei13A"
	End Sub

End Class
