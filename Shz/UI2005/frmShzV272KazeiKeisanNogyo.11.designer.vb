Partial Public Class frmShzV272KazeiKeisanNogyo
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
		Me.txtNogyoKazei3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei3B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei3B.Location = New System.Drawing.Point(382, 93)
		Me.txtNogyoKazei3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei3B.Name = "txtNogyoKazei3B"
		Me.txtNogyoKazei3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtNogyoKazei3B.Size = New System.Drawing.Size(160, 21)
		Me.txtNogyoKazei3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei3B.TabIndex = 11
		Me.txtNogyoKazei3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei3B.Value = Nothing
		'
		'txtNogyoKazei3A
		'
		Me.txtNogyoKazei3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei3A.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.txtNogyoKazei3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei3A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei3A.Location = New System.Drawing.Point(219, 93)
		Me.txtNogyoKazei3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei3A.Name = "txtNogyoKazei3A"
		Me.txtNogyoKazei3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtNogyoKazei3A.Size = New System.Drawing.Size(160, 21)
		Me.txtNogyoKazei3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei3A.TabIndex = 10
		Me.txtNogyoKazei3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei3A.Value = Nothing
		'
		'txtNogyoKazei3C
		'
		Me.txtNogyoKazei3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei3C.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.txtNogyoKazei3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei3C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei3C.Location = New System.Drawing.Point(545, 93)
		Me.txtNogyoKazei3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei3C.Name = "txtNogyoKazei3C"
		Me.txtNogyoKazei3C.ReadOnly = True
		Me.txtNogyoKazei3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtNogyoKazei3C.Size = New System.Drawing.Size(160, 21)
		Me.txtNogyoKazei3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei3C.TabIndex = 12
		Me.txtNogyoKazei3C.TabStop = False
		Me.txtNogyoKazei3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei3C.Value = Nothing
		'
		'AgriTaxBusiness2B
		'
		Me.AgriTaxBusiness2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.AgriTaxBusiness2B.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.AgriTaxBusiness2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.AgriTaxBusiness2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxBusiness2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.AgriTaxBusiness2B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.AgriTaxBusiness2B.Location = New System.Drawing.Point(382, 69)
		Me.AgriTaxBusiness2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.AgriTaxBusiness2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.AgriTaxBusiness2B.Name = "txtNogyoKazei2JigyoB"
		Me.AgriTaxBusiness2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.AgriTaxBusiness2B.Size = New System.Drawing.Size(160, 21)
		Me.AgriTaxBusiness2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxBusiness2B.TabIndex = 8
		Me.AgriTaxBusiness2B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.AgriTaxBusiness2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.AgriTaxBusiness2B.Value = Nothing
		'
		'AgriTaxBusiness2A
		'
		Me.AgriTaxBusiness2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.AgriTaxBusiness2A.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.AgriTaxBusiness2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.AgriTaxBusiness2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxBusiness2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.AgriTaxBusiness2A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.AgriTaxBusiness2A.Location = New System.Drawing.Point(219, 69)
		Me.AgriTaxBusiness2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.AgriTaxBusiness2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.AgriTaxBusiness2A.Name = "txtNogyoKazei2JigyoA"
		Me.AgriTaxBusiness2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.AgriTaxBusiness2A.Size = New System.Drawing.Size(160, 21)
		Me.AgriTaxBusiness2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxBusiness2A.TabIndex = 7
		Me.AgriTaxBusiness2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.AgriTaxBusiness2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.AgriTaxBusiness2A.Value = Nothing
		'
		'AgriTaxHousehold2C
		'
		Me.AgriTaxHousehold2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.AgriTaxHousehold2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.AgriTaxHousehold2C.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.AgriTaxHousehold2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.AgriTaxHousehold2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.AgriTaxHousehold2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxHousehold2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.AgriTaxHousehold2C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.AgriTaxHousehold2C.Location = New System.Drawing.Point(545, 45)
		Me.AgriTaxHousehold2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.AgriTaxHousehold2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.AgriTaxHousehold2C.Name = "txtNogyoKazei2KajiC"
		Me.AgriTaxHousehold2C.ReadOnly = True
		Me.AgriTaxHousehold2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.AgriTaxHousehold2C.Size = New System.Drawing.Size(160, 21)
		Me.AgriTaxHousehold2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxHousehold2C.TabIndex = 6
		Me.AgriTaxHousehold2C.TabStop = False
		Me.AgriTaxHousehold2C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.AgriTaxHousehold2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.AgriTaxHousehold2C.Value = Nothing
		'
		'AgriTaxHousehold2A
		'
		Me.AgriTaxHousehold2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.AgriTaxHousehold2A.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.AgriTaxHousehold2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.AgriTaxHousehold2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxHousehold2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.AgriTaxHousehold2A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.AgriTaxHousehold2A.Location = New System.Drawing.Point(219, 45)
		Me.AgriTaxHousehold2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.AgriTaxHousehold2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.AgriTaxHousehold2A.Name = "txtNogyoKazei2KajiA"
		Me.AgriTaxHousehold2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.AgriTaxHousehold2A.Size = New System.Drawing.Size(160, 21)
		Me.AgriTaxHousehold2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.AgriTaxHousehold2A.TabIndex = 4
		Me.AgriTaxHousehold2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.AgriTaxHousehold2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.AgriTaxHousehold2A.Value = Nothing
		'
		'txtNogyoKazei1C
		'
		Me.txtNogyoKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei1C.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.txtNogyoKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtNogyoKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtNogyoKazei1C.Location = New System.Drawing.Point(545, 21)
		Me.txtNogyoKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei1C.Name = "txtNogyoKazei1C"
		Me.txtNogyoKazei1C.ReadOnly = True
		Me.txtNogyoKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtNogyoKazei1C.Size = New System.Drawing.Size(160, 21)
		Me.txtNogyoKazei1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei1C.TabIndex = 3
		Me.txtNogyoKazei1C.TabStop = False
		Me.txtNogyoKazei1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei1C.Value = Nothing
		'
		'txtNogyoKazei1B
		'
		Me.txtNogyoKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei1B.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.txtNogyoKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei1B.Location = New System.Drawing.Point(382, 21)
		Me.txtNogyoKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei1B.Name = "txtNogyoKazei1B"
		Me.txtNogyoKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtNogyoKazei1B.Size = New System.Drawing.Size(160, 21)
		Me.txtNogyoKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei1B.TabIndex = 2
		Me.txtNogyoKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei1B.Value = Nothing
		'
		'txtNogyoKazei1A
		'
		Me.txtNogyoKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNogyoKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.Default
		Me.txtNogyoKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNogyoKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtNogyoKazei1A.Location = New System.Drawing.Point(219, 21)
		Me.txtNogyoKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtNogyoKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNogyoKazei1A.Name = "txtNogyoKazei1A"
		Me.txtNogyoKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtNogyoKazei1A.Size = New System.Drawing.Size(160, 21)
		Me.txtNogyoKazei1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNogyoKazei1A.TabIndex = 1
		Me.txtNogyoKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNogyoKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNogyoKazei1A.Value = Nothing
		'
		'JalnorexLine28
		'
		Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine28.Location = New System.Drawing.Point(543, 211)
		Me.JalnorexLine28.Name = "JalnorexLine28"
		Me.JalnorexLine28.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine28.TabIndex = 894
		Me.JalnorexLine28.TabStop = False
		'
		'JalnorexLine29
		'
		Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine29.Location = New System.Drawing.Point(543, 187)
		Me.JalnorexLine29.Name = "JalnorexLine29"
		Me.JalnorexLine29.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine29.TabIndex = 893
		Me.JalnorexLine29.TabStop = False
		'
		'JalnorexLine24
		'
		Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine24.Location = New System.Drawing.Point(380, 211)
		Me.JalnorexLine24.Name = "JalnorexLine24"
		Me.JalnorexLine24.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine24.TabIndex = 892
		Me.JalnorexLine24.TabStop = False
		'
		'JalnorexLine25
		'
		Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine25.Location = New System.Drawing.Point(380, 187)
		Me.JalnorexLine25.Name = "JalnorexLine25"
		Me.JalnorexLine25.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine25.TabIndex = 891
		Me.JalnorexLine25.TabStop = False
		'
		'JalnorexLine22
		'
		Me.JalnorexLine22.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine22.Location = New System.Drawing.Point(217, 211)
		Me.JalnorexLine22.Name = "JalnorexLine22"
		Me.JalnorexLine22.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine22.TabIndex = 890
		Me.JalnorexLine22.TabStop = False
		'
		'JalnorexLine23
		'
		Me.JalnorexLine23.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine23.Location = New System.Drawing.Point(217, 187)
		Me.JalnorexLine23.Name = "JalnorexLine23"
		Me.JalnorexLine23.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine23.TabIndex = 889
		Me.JalnorexLine23.TabStop = False
		'
		'JalnorexLine20
		'
		Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine20.Location = New System.Drawing.Point(543, 163)
		Me.JalnorexLine20.Name = "JalnorexLine20"
		Me.JalnorexLine20.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine20.TabIndex = 888
		Me.JalnorexLine20.TabStop = False
		'
		'JalnorexLine21
		'
		Me.JalnorexLine21.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine21.Location = New System.Drawing.Point(543, 139)
		Me.JalnorexLine21.Name = "JalnorexLine21"
		Me.JalnorexLine21.Size = New System.Drawing.Size(165, 25)
		Me.JalnorexLine21.TabIndex = 887
		Me.JalnorexLine21.TabStop = False
		'
		'JalnorexLine18
		'
		Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine18.Location = New System.Drawing.Point(380, 163)
		Me.JalnorexLine18.Name = "JalnorexLine18"
		Me.JalnorexLine18.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine18.TabIndex = 886
		Me.JalnorexLine18.TabStop = False
		'
		'JalnorexLine19
		'
		Me.JalnorexLine19.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine19.Location = New System.Drawing.Point(380, 139)
		Me.JalnorexLine19.Name = "JalnorexLine19"
		Me.JalnorexLine19.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine19.TabIndex = 885
		Me.JalnorexLine19.TabStop = False
		'
		'JalnorexLine16
		'
		Me.JalnorexLine16.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine16.Location = New System.Drawing.Point(217, 163)
		Me.JalnorexLine16.Name = "JalnorexLine16"
		Me.JalnorexLine16.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine16.TabIndex = 884
		Me.JalnorexLine16.TabStop = False
		'
		'JalnorexLine17
		'
		Me.JalnorexLine17.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine17.Location = New System.Drawing.Point(217, 139)
		Me.JalnorexLine17.Name = "JalnorexLine17"
		Me.JalnorexLine17.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine17.TabIndex = 883
		Me.JalnorexLine17.TabStop = False
		'
		'JalnorexLine14
		'
		Me.JalnorexLine14.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine14.Location = New System.Drawing.Point(543, 115)
		Me.JalnorexLine14.Name = "JalnorexLine14"
		Me.JalnorexLine14.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine14.TabIndex = 882
		Me.JalnorexLine14.TabStop = False
		'
		'JalnorexLine15
		'
		Me.JalnorexLine15.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine15.Location = New System.Drawing.Point(543, 91)
		Me.JalnorexLine15.Name = "JalnorexLine15"
		Me.JalnorexLine15.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine15.TabIndex = 881
		Me.JalnorexLine15.TabStop = False
		'
		'JalnorexLine12
		'
		Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine12.Location = New System.Drawing.Point(380, 115)
		Me.JalnorexLine12.Name = "JalnorexLine12"
		Me.JalnorexLine12.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine12.TabIndex = 880
		Me.JalnorexLine12.TabStop = False
		'
		'JalnorexLine13
		'
		Me.JalnorexLine13.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine13.Location = New System.Drawing.Point(380, 91)
		Me.JalnorexLine13.Name = "JalnorexLine13"
		Me.JalnorexLine13.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine13.TabIndex = 879
		Me.JalnorexLine13.TabStop = False
		'
		'JalnorexLine10
		'
		Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine10.Location = New System.Drawing.Point(217, 115)
		Me.JalnorexLine10.Name = "JalnorexLine10"
		Me.JalnorexLine10.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine10.TabIndex = 878
		Me.JalnorexLine10.TabStop = False
		'
		'JalnorexLine11
		'
		Me.JalnorexLine11.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine11.Location = New System.Drawing.Point(217, 91)
		Me.JalnorexLine11.Name = "JalnorexLine11"
		Me.JalnorexLine11.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine11.TabIndex = 877
		Me.JalnorexLine11.TabStop = False
		'
		'JalnorexLine6
		'
		Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine6.Location = New System.Drawing.Point(543, 67)
		Me.JalnorexLine6.Name = "JalnorexLine6"
		Me.JalnorexLine6.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine6.TabIndex = 876
		Me.JalnorexLine6.TabStop = False
		'
		'JalnorexLine7
		'
		Me.JalnorexLine7.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.down_right
		Me.JalnorexLine7.Location = New System.Drawing.Point(543, 43)
		Me.JalnorexLine7.Name = "JalnorexLine7"
		Me.JalnorexLine7.Size = New System.Drawing.Size(165, 25)
		Me.JalnorexLine7.TabIndex = 875
		Me.JalnorexLine7.TabStop = False
		'
		'JalnorexLine4
		'
		Me.JalnorexLine4.BackColor = System.Drawing.Color.LightGray
	End Sub

End Class
