Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input

Partial Public Class frmShz8PerFuhyo2
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtFhyo2Kingaku14
        '
        Me.txtFhyo2Kingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku14.Location = New System.Drawing.Point(568, 554)
        Me.txtFhyo2Kingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku14.Name = "txtFhyo2Kingaku14"
        Me.txtFhyo2Kingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku14.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku14.TabIndex = 15
        Me.txtFhyo2Kingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku14.Value = Nothing
        '
        'txtFhyo2Kingaku11
        '
        Me.txtFhyo2Kingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku11.Location = New System.Drawing.Point(568, 437)
        Me.txtFhyo2Kingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku11.Name = "txtFhyo2Kingaku11"
        Me.txtFhyo2Kingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku11.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku11.TabIndex = 12
        Me.txtFhyo2Kingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku11.Value = Nothing
        '
        'txtFhyo2Kingaku10
        '
        Me.txtFhyo2Kingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku10.Location = New System.Drawing.Point(568, 398)
        Me.txtFhyo2Kingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku10.Name = "txtFhyo2Kingaku10"
        Me.txtFhyo2Kingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku10.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku10.TabIndex = 11
        Me.txtFhyo2Kingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku10.Value = Nothing
        '
        'txtFhyo2Kingaku6
        '
        Me.txtFhyo2Kingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku6.Location = New System.Drawing.Point(568, 204)
        Me.txtFhyo2Kingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku6.Name = "txtFhyo2Kingaku6"
        Me.txtFhyo2Kingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku6.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku6.TabIndex = 6
        Me.txtFhyo2Kingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku6.Value = Nothing
        '
        'txtFhyo2Kingaku3
        '
        Me.txtFhyo2Kingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku3.Location = New System.Drawing.Point(568, 86)
        Me.txtFhyo2Kingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku3.Name = "txtFhyo2Kingaku3"
        Me.txtFhyo2Kingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku3.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku3.TabIndex = 3
        Me.txtFhyo2Kingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku3.Value = Nothing
        '
        'txtFhyo2Kingaku2
        '
        Me.txtFhyo2Kingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku2.Location = New System.Drawing.Point(568, 47)
        Me.txtFhyo2Kingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku2.Name = "txtFhyo2Kingaku2"
        Me.txtFhyo2Kingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku2.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku2.TabIndex = 2
        Me.txtFhyo2Kingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku2.Value = Nothing
        '
        'txtKazeiUriageRate
        '
        Me.txtKazeiUriageRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtKazeiUriageRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.Location = New System.Drawing.Point(568, 281)
        Me.txtKazeiUriageRate.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtKazeiUriageRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.Name = "txtKazeiUriageRate"
        Me.txtKazeiUriageRate.ReadOnly = True
        Me.txtKazeiUriageRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageRate.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.TabIndex = 8
        Me.txtKazeiUriageRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageRate.Value = Nothing
        '
        'txtFhyo2Kingaku9
        '
        Me.txtFhyo2Kingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2Kingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku9.Location = New System.Drawing.Point(568, 359)
        Me.txtFhyo2Kingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku9.Name = "txtFhyo2Kingaku9"
        Me.txtFhyo2Kingaku9.ReadOnly = True
        Me.txtFhyo2Kingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku9.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku9.TabIndex = 10
        Me.txtFhyo2Kingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku9.Value = Nothing
        '
        'txtFhyo2Kingaku8
        '
        Me.txtFhyo2Kingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2Kingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku8.Location = New System.Drawing.Point(568, 320)
        Me.txtFhyo2Kingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku8.Name = "txtFhyo2Kingaku8"
        Me.txtFhyo2Kingaku8.ReadOnly = True
        Me.txtFhyo2Kingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku8.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku8.TabIndex = 9
        Me.txtFhyo2Kingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku8.Value = Nothing
        '
        'txtFhyo2Kingaku17
        '
        Me.txtFhyo2Kingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku17.Location = New System.Drawing.Point(568, 671)
        Me.txtFhyo2Kingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku17.Name = "txtFhyo2Kingaku17"
        Me.txtFhyo2Kingaku17.ReadOnly = True
        Me.txtFhyo2Kingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku17.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku17.TabIndex = 18
        Me.txtFhyo2Kingaku17.TabStop = False
        Me.txtFhyo2Kingaku17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku17.Value = Nothing
        '
        'txtFhyo2Kingaku16
        '
        Me.txtFhyo2Kingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku16.Location = New System.Drawing.Point(568, 632)
        Me.txtFhyo2Kingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku16.Name = "txtFhyo2Kingaku16"
        Me.txtFhyo2Kingaku16.ReadOnly = True
        Me.txtFhyo2Kingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku16.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku16.TabIndex = 17
        Me.txtFhyo2Kingaku16.TabStop = False
        Me.txtFhyo2Kingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku16.Value = Nothing
        '
        'txtFhyo2Kingaku12
        '
        Me.txtFhyo2Kingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku12.Location = New System.Drawing.Point(568, 476)
        Me.txtFhyo2Kingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku12.Name = "txtFhyo2Kingaku12"
        Me.txtFhyo2Kingaku12.ReadOnly = True
        Me.txtFhyo2Kingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku12.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku12.TabIndex = 13
        Me.txtFhyo2Kingaku12.TabStop = False
        Me.txtFhyo2Kingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku12.Value = Nothing
        '
        'txtFhyo2Kingaku13
        '
        Me.txtFhyo2Kingaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku13.Location = New System.Drawing.Point(568, 515)
        Me.txtFhyo2Kingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku13.Name = "txtFhyo2Kingaku13"
        Me.txtFhyo2Kingaku13.ReadOnly = True
        Me.txtFhyo2Kingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku13.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku13.TabIndex = 14
        Me.txtFhyo2Kingaku13.TabStop = False
        Me.txtFhyo2Kingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku13.Value = Nothing
        '
        'txtFhyo2Kingaku7
        '
        Me.txtFhyo2Kingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku7.Location = New System.Drawing.Point(568, 241)
        Me.txtFhyo2Kingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku7.Name = "txtFhyo2Kingaku7"
        Me.txtFhyo2Kingaku7.ReadOnly = True
        Me.txtFhyo2Kingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku7.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku7.TabIndex = 7
        Me.txtFhyo2Kingaku7.TabStop = False
        Me.txtFhyo2Kingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku7.Value = Nothing
        '
        'txtFhyo2Kingaku5
        '
        Me.txtFhyo2Kingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtFhyo2Kingaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku5.Location = New System.Drawing.Point(568, 164)
        Me.txtFhyo2Kingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku5.Name = "txtFhyo2Kingaku5"
        Me.txtFhyo2Kingaku5.ReadOnly = True
        Me.txtFhyo2Kingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2Kingaku5.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku5.TabIndex = 5
        Me.txtFhyo2Kingaku5.TabStop = False
        Me.txtFhyo2Kingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku5.Value = Nothing
        '
        'txtFhyo2Kingaku4
        '
        Me.txtFhyo2Kingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))

    End Sub

End Class
