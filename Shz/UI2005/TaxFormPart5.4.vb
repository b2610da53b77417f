Imports Jalnorex.Ixvorio.Framework.ClientServer
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.ServiceModel
Imports GrapeCity.Win.Input
Imports Infragistics.Win.UltraWinTree
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerFuhyo5
    Inherits frmShz8PerTreePageBase

#Region " UI Component Code(do not modify) "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'txtFhyo5UriageRate10
        '
        Me.txtFhyo5UriageRate10.TabIndex = 18
        Me.txtFhyo5UriageRate10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5UriageRate10.Value = Nothing
        '
        'txtFhyo5UriageRate9
        '
        Me.txtFhyo5UriageRate9.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate9.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5UriageRate9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate9.Location = New System.Drawing.Point(431, 360)
        Me.txtFhyo5UriageRate9.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate9.Name = "txtFhyo5UriageRate9"
        Me.txtFhyo5UriageRate9.ReadOnly = True
        Me.txtFhyo5UriageRate9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5UriageRate9.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate9.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate9.TabIndex = 15
        Me.txtFhyo5UriageRate9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5UriageRate9.Value = Nothing
        '
        'txtFhyo5UriageRate8
        '
        Me.txtFhyo5UriageRate8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate8.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5UriageRate8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate8.Location = New System.Drawing.Point(431, 320)
        Me.txtFhyo5UriageRate8.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate8.Name = "txtFhyo5UriageRate8"
        Me.txtFhyo5UriageRate8.ReadOnly = True
        Me.txtFhyo5UriageRate8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5UriageRate8.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate8.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate8.TabIndex = 12
        Me.txtFhyo5UriageRate8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5UriageRate8.Value = Nothing
        '
        'txtFhyo5UriageRate7
        '
        Me.txtFhyo5UriageRate7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate7.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5UriageRate7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate7.Location = New System.Drawing.Point(431, 281)
        Me.txtFhyo5UriageRate7.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate7.Name = "txtFhyo5UriageRate7"
        Me.txtFhyo5UriageRate7.ReadOnly = True
        Me.txtFhyo5UriageRate7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5UriageRate7.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate7.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate7.TabIndex = 9
        Me.txtFhyo5UriageRate7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5UriageRate7.Value = Nothing
        '
        'txtFhyo5KazeiUriage7
        '
        Me.txtFhyo5KazeiUriage7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage7.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5KazeiUriage7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage7.Location = New System.Drawing.Point(247, 280)
        Me.txtFhyo5KazeiUriage7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage7.Name = "txtFhyo5KazeiUriage7"
        Me.txtFhyo5KazeiUriage7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5KazeiUriage7.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage7.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage7.TabIndex = 8
        Me.txtFhyo5KazeiUriage7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5KazeiUriage7.Value = Nothing
        '
        'txtFhyo5KazeiUriage8
        '
        Me.txtFhyo5KazeiUriage8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage8.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5KazeiUriage8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage8.Location = New System.Drawing.Point(247, 320)
        Me.txtFhyo5KazeiUriage8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage8.Name = "txtFhyo5KazeiUriage8"
        Me.txtFhyo5KazeiUriage8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5KazeiUriage8.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage8.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage8.TabIndex = 11
        Me.txtFhyo5KazeiUriage8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5KazeiUriage8.Value = Nothing
        '
        'txtFhyo5KazeiUriage9
        '
        Me.txtFhyo5KazeiUriage9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage9.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5KazeiUriage9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage9.Location = New System.Drawing.Point(247, 360)
        Me.txtFhyo5KazeiUriage9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage9.Name = "txtFhyo5KazeiUriage9"
        Me.txtFhyo5KazeiUriage9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5KazeiUriage9.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage9.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage9.TabIndex = 14
        Me.txtFhyo5KazeiUriage9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5KazeiUriage9.Value = Nothing
        '
        'txtFhyo5KazeiUriage10
        '
        Me.txtFhyo5KazeiUriage10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5KazeiUriage10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage10.Location = New System.Drawing.Point(247, 398)
        Me.txtFhyo5KazeiUriage10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage10.Name = "txtFhyo5KazeiUriage10"
        Me.txtFhyo5KazeiUriage10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5KazeiUriage10.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage10.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage10.TabIndex = 17
        Me.txtFhyo5KazeiUriage10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5KazeiUriage10.Value = Nothing
        '
        'txtFhyo5KazeiUriage11
        '
        Me.txtFhyo5KazeiUriage11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5KazeiUriage11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage11.Location = New System.Drawing.Point(247, 437)
        Me.txtFhyo5KazeiUriage11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage11.Name = "txtFhyo5KazeiUriage11"
        Me.txtFhyo5KazeiUriage11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5KazeiUriage11.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage11.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage11.TabIndex = 20
        Me.txtFhyo5KazeiUriage11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5KazeiUriage11.Value = Nothing
        '
        'txtFhyo5Shouhizei16
        '
        Me.txtFhyo5Shouhizei16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei16.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5Shouhizei16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei16.Location = New System.Drawing.Point(568, 398)
        Me.txtFhyo5Shouhizei16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei16.Name = "txtFhyo5Shouhizei16"
        Me.txtFhyo5Shouhizei16.ReadOnly = True
        Me.txtFhyo5Shouhizei16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Shouhizei16.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei16.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei16.TabIndex = 19
        Me.txtFhyo5Shouhizei16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Shouhizei16.Value = Nothing
        '
        'txtFhyo5Sanshutsu29
        '
        Me.txtFhyo5Sanshutsu29.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu29.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5Sanshutsu29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu29.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu29.Location = New System.Drawing.Point(568, 849)
        Me.txtFhyo5Sanshutsu29.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu29.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu29.Name = "txtFhyo5Sanshutsu29"
        Me.txtFhyo5Sanshutsu29.ReadOnly = True
        Me.txtFhyo5Sanshutsu29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu29.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu29.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu29.TabIndex = 35
        Me.txtFhyo5Sanshutsu29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu29.Value = Nothing
        '
        'txtFhyo5Sanshutsu28
        '
        Me.txtFhyo5Sanshutsu28.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu28.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5Sanshutsu28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu28.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu28.Location = New System.Drawing.Point(568, 820)
        Me.txtFhyo5Sanshutsu28.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu28.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu28.Name = "txtFhyo5Sanshutsu28"
        Me.txtFhyo5Sanshutsu28.ReadOnly = True
        Me.txtFhyo5Sanshutsu28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu28.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu28.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu28.TabIndex = 34
        Me.txtFhyo5Sanshutsu28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu28.Value = Nothing
        '
        'txtFhyo5Sanshutsu27
        '
        Me.txtFhyo5Sanshutsu27.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu27.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5Sanshutsu27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu27.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu27.Location = New System.Drawing.Point(568, 791)
        Me.txtFhyo5Sanshutsu27.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu27.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu27.Name = "txtFhyo5Sanshutsu27"
        Me.txtFhyo5Sanshutsu27.ReadOnly = True
        Me.txtFhyo5Sanshutsu27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu27.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu27.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu27.TabIndex = 33
        Me.txtFhyo5Sanshutsu27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu27.Value = Nothing
        '
        'txtFhyo5Sanshutsu26
        '
        Me.txtFhyo5Sanshutsu26.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu26.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5Sanshutsu26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu26.Location = New System.Drawing.Point(568, 762)
        Me.txtFhyo5Sanshutsu26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu26.Name = "txtFhyo5Sanshutsu26"
        Me.txtFhyo5Sanshutsu26.ReadOnly = True
        Me.txtFhyo5Sanshutsu26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu26.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu26.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu26.TabIndex = 32
        Me.txtFhyo5Sanshutsu26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu26.Value = Nothing
        '
        'txtFhyo5Sanshutsu25
        '
        Me.txtFhyo5Sanshutsu25.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu25.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5Sanshutsu25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu25.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu25.Location = New System.Drawing.Point(568, 733)
        Me.txtFhyo5Sanshutsu25.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu25.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu25.Name = "txtFhyo5Sanshutsu25"
        Me.txtFhyo5Sanshutsu25.ReadOnly = True
        Me.txtFhyo5Sanshutsu25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu25.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu25.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinStyle.Regular, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu25.TabIndex = 31
        Me.txtFhyo5Sanshutsu25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu25.Value = Nothing
        '
        'txtFhyo5Sanshutsu24
        '
        Me.txtFhyo5Sanshutsu24.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu24.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo5Sanshutsu24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu24.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu24.Location = New System.Drawing.Point(568, 704)
    End Sub

#End Region

End Class
