Partial Public Class frmShz8PerKazeiKeisanNogyo
	Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'   Windows フォーム デザイナーを使用して変更できます。  
	'   コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart12()
		Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.txtNogyoKazei13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei13A.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei13A.TabIndex = 55
		Me.txtNogyoKazei13A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei13A.Value = Nothing
		'
		'lblNogyoKazei13x2
		'
		appearance31.TextHAlignAsString = "Center"
		appearance31.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei13x2.Appearance = appearance31
		Me.lblNogyoKazei13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNogyoKazei13x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei13x2.Location = New System.Drawing.Point(152, 640)
		Me.lblNogyoKazei13x2.Name = "lblNogyoKazei13x2"
		Me.lblNogyoKazei13x2.Size = New System.Drawing.Size(21, 40)
		Me.lblNogyoKazei13x2.TabIndex = 1027
		Me.lblNogyoKazei13x2.Text = "⑬"
		'
		'lblNogyoKazei13x1
		'
		appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		appearance32.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei13x1.Appearance = appearance32
		Me.lblNogyoKazei13x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei13x1.JustifyFull = True
		Me.lblNogyoKazei13x1.JustifyPaddingLeft = 2
		Me.lblNogyoKazei13x1.JustifyPaddingRight = 2
		Me.lblNogyoKazei13x1.Location = New System.Drawing.Point(28, 640)
		Me.lblNogyoKazei13x1.Name = "lblNogyoKazei13x1"
		Me.lblNogyoKazei13x1.Size = New System.Drawing.Size(123, 40)
		Me.lblNogyoKazei13x1.TabIndex = 1026
		Me.lblNogyoKazei13x1.Text = "農具費"
		'
		'txtNogyoKazei12E
		'
		Me.txtNogyoKazei12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei12E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei12E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12E.Location = New System.Drawing.Point(748, 607)
		Me.txtNogyoKazei12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei12E.Name = "txtNogyoKazei12E"
		Me.txtNogyoKazei12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei12E.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12E.TabIndex = 54
		Me.txtNogyoKazei12E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei12E.Value = Nothing
		'
		'txtNogyoKazei12D
		'
		Me.txtNogyoKazei12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei12D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei12D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12D.Location = New System.Drawing.Point(605, 607)
		Me.txtNogyoKazei12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei12D.Name = "txtNogyoKazei12D"
		Me.txtNogyoKazei12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei12D.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12D.TabIndex = 53
		Me.txtNogyoKazei12D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei12D.Value = Nothing
		'
		'txtNogyoKazei12C
		'
		Me.txtNogyoKazei12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei12C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei12C.Location = New System.Drawing.Point(462, 607)
		Me.txtNogyoKazei12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei12C.Name = "txtNogyoKazei12C"
		Me.txtNogyoKazei12C.ReadOnly = True
		Me.txtNogyoKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei12C.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12C.TabIndex = 52
		Me.txtNogyoKazei12C.TabStop = False
		Me.txtNogyoKazei12C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei12C.Value = Nothing
		'
		'txtNogyoKazei12B
		'
		Me.txtNogyoKazei12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei12B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei12B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12B.Location = New System.Drawing.Point(319, 607)
		Me.txtNogyoKazei12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei12B.Name = "txtNogyoKazei12B"
		Me.txtNogyoKazei12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei12B.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12B.TabIndex = 51
		Me.txtNogyoKazei12B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei12B.Value = Nothing
		'
		'txtNogyoKazei12A
		'
		Me.txtNogyoKazei12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei12A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei12A.Location = New System.Drawing.Point(176, 607)
		Me.txtNogyoKazei12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei12A.Name = "txtNogyoKazei12A"
		Me.txtNogyoKazei12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei12A.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei12A.TabIndex = 50
		Me.txtNogyoKazei12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei12A.Value = Nothing
		'
		'lblNogyoKazei12x2
		'
		appearance33.TextHAlignAsString = "Center"
		appearance33.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei12x2.Appearance = appearance33
		Me.lblNogyoKazei12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNogyoKazei12x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei12x2.Location = New System.Drawing.Point(152, 599)
		Me.lblNogyoKazei12x2.Name = "lblNogyoKazei12x2"
		Me.lblNogyoKazei12x2.Size = New System.Drawing.Size(21, 40)
		Me.lblNogyoKazei12x2.TabIndex = 1020
		Me.lblNogyoKazei12x2.Text = "⑫"
		'
		'lblNogyoKazei12x1
		'
		appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		appearance34.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei12x1.Appearance = appearance34
		Me.lblNogyoKazei12x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei12x1.JustifyFull = True
		Me.lblNogyoKazei12x1.JustifyPaddingLeft = 2
		Me.lblNogyoKazei12x1.JustifyPaddingRight = 2
		Me.lblNogyoKazei12x1.Location = New System.Drawing.Point(28, 599)
		Me.lblNogyoKazei12x1.Name = "lblNogyoKazei12x1"
		Me.lblNogyoKazei12x1.Size = New System.Drawing.Size(123, 40)
		Me.lblNogyoKazei12x1.TabIndex = 1019
		Me.lblNogyoKazei12x1.Text = "飼料費"
		'
		'txtNogyoKazei11E
		'
		Me.txtNogyoKazei11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei11E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei11E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11E.Location = New System.Drawing.Point(748, 566)
		Me.txtNogyoKazei11E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei11E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei11E.Name = "txtNogyoKazei11E"
		Me.txtNogyoKazei11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei11E.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11E.TabIndex = 49
		Me.txtNogyoKazei11E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei11E.Value = Nothing
		'
		'txtNogyoKazei11D
		'
		Me.txtNogyoKazei11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei11D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei11D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11D.Location = New System.Drawing.Point(605, 566)
		Me.txtNogyoKazei11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei11D.Name = "txtNogyoKazei11D"
		Me.txtNogyoKazei11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei11D.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11D.TabIndex = 48
		Me.txtNogyoKazei11D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei11D.Value = Nothing
		'
		'txtNogyoKazei11C
		'
		Me.txtNogyoKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei11C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei11C.Location = New System.Drawing.Point(462, 566)
		Me.txtNogyoKazei11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei11C.Name = "txtNogyoKazei11C"
		Me.txtNogyoKazei11C.ReadOnly = True
		Me.txtNogyoKazei11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei11C.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11C.TabIndex = 47
		Me.txtNogyoKazei11C.TabStop = False
		Me.txtNogyoKazei11C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei11C.Value = Nothing
		'
		'txtNogyoKazei11B
		'
		Me.txtNogyoKazei11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei11B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei11B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11B.Location = New System.Drawing.Point(319, 566)
		Me.txtNogyoKazei11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei11B.Name = "txtNogyoKazei11B"
		Me.txtNogyoKazei11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei11B.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11B.TabIndex = 46
		Me.txtNogyoKazei11B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei11B.Value = Nothing
		'
		'txtNogyoKazei11A
		'
		Me.txtNogyoKazei11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei11A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei11A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei11A.Location = New System.Drawing.Point(176, 566)
		Me.txtNogyoKazei11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei11A.Name = "txtNogyoKazei11A"
		Me.txtNogyoKazei11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei11A.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei11A.TabIndex = 45
		Me.txtNogyoKazei11A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei11A.Value = Nothing
		'
		'lblNogyoKazei11x2
		'
		appearance39.TextHAlignAsString = "Center"
		appearance39.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei11x2.Appearance = appearance39
		Me.lblNogyoKazei11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNogyoKazei11x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei11x2.Location = New System.Drawing.Point(152, 558)
		Me.lblNogyoKazei11x2.Name = "lblNogyoKazei11x2"
		Me.lblNogyoKazei11x2.Size = New System.Drawing.Size(21, 40)
		Me.lblNogyoKazei11x2.TabIndex = 1013
		Me.lblNogyoKazei11x2.Text = "⑪"
		'
		'lblNogyoKazei11x1
		'
		appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		appearance40.TextVAlignAsString = "Middle"
		Me.lblNogyoKazei11x1.Appearance = appearance40
		Me.lblNogyoKazei11x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNogyoKazei11x1.JustifyFull = True
		Me.lblNogyoKazei11x1.JustifyPaddingLeft = 2
		Me.lblNogyoKazei11x1.JustifyPaddingRight = 2
		Me.lblNogyoKazei11x1.Location = New System.Drawing.Point(28, 558)
		Me.lblNogyoKazei11x1.Name = "lblNogyoKazei11x1"
		Me.lblNogyoKazei11x1.Size = New System.Drawing.Size(123, 40)
		Me.lblNogyoKazei11x1.TabIndex = 1012
		Me.lblNogyoKazei11x1.Text = "肥料費"
		'
		'txtNogyoKazei10E
		'
		Me.txtNogyoKazei10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei10E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei10E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei10E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei10E.Location = New System.Drawing.Point(748, 525)
		Me.txtNogyoKazei10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei10E.Name = "txtNogyoKazei10E"
		Me.txtNogyoKazei10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei10E.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei10E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei10E.TabIndex = 44
		Me.txtNogyoKazei10E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei10E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei10E.Value = Nothing
		'
		'txtNogyoKazei10D
		'
		Me.txtNogyoKazei10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei10D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei10D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei10D.Location = New System.Drawing.Point(605, 525)
		Me.txtNogyoKazei10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei10D.Name = "txtNogyoKazei10D"
		Me.txtNogyoKazei10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNogyoKazei10D.Size = New System.Drawing.Size(138, 24)
		Me.txtNogyoKazei10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei10D.TabIndex = 43
		Me.txtNogyoKazei10D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei10D.Value = Nothing
		'
		'txtNogyoKazei10C
		'
		Me.txtNogyoKazei10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei10C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
		Me.txtNogyoKazei10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei10C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei10C.Location = New System.Drawing.Point(462, 525)
		Me.txtNogyoKazei10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
	End Sub

End Class
