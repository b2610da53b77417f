Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.ServiceGateway

Imports Common.UI

Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Imports System.ComponentModel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.WorkBook


Partial Public Class frmShzFuhyo5
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txt2shuJigyoWariai
        '
        Me.txt2shuJigyoWariai.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2shuJigyoWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt2shuJigyoWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuJigyoWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2shuJigyoWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt2shuJigyoWariai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2shuJigyoWariai.Location = New System.Drawing.Point(431, 320)
        Me.txt2shuJigyoWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txt2shuJigyoWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2shuJigyoWariai.Name = "txt2shuJigyoWariai"
        Me.txt2shuJigyoWariai.ReadOnly = True
        Me.txt2shuJigyoWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2shuJigyoWariai.Size = New System.Drawing.Size(90, 25)
        Me.txt2shuJigyoWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuJigyoWariai.TabIndex = 13
        Me.txt2shuJigyoWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2shuJigyoWariai.Value = Nothing
        '
        'txt1shuJigyoWariai
        '
        Me.txt1shuJigyoWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt1shuJigyoWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt1shuJigyoWariai.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt1shuJigyoWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt1shuJigyoWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuJigyoWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1shuJigyoWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt1shuJigyoWariai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt1shuJigyoWariai.Location = New System.Drawing.Point(431, 281)
        Me.txt1shuJigyoWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txt1shuJigyoWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt1shuJigyoWariai.Name = "txt1shuJigyoWariai"
        Me.txt1shuJigyoWariai.ReadOnly = True
        Me.txt1shuJigyoWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt1shuJigyoWariai.Size = New System.Drawing.Size(90, 25)
        Me.txt1shuJigyoWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuJigyoWariai.TabIndex = 12
        Me.txt1shuJigyoWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt1shuJigyoWariai.Value = Nothing
        '
        'txt1shuJigyo1
        '
        Me.txt1shuJigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt1shuJigyo1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt1shuJigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt1shuJigyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1shuJigyo1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt1shuJigyo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt1shuJigyo1.Location = New System.Drawing.Point(247, 280)
        Me.txt1shuJigyo1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt1shuJigyo1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt1shuJigyo1.Name = "txt1shuJigyo1"
        Me.txt1shuJigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt1shuJigyo1.Size = New System.Drawing.Size(160, 25)
        Me.txt1shuJigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuJigyo1.TabIndex = 6
        Me.txt1shuJigyo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt1shuJigyo1.Value = Nothing
        '
        'txt2shuJigyo1
        '
        Me.txt2shuJigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2shuJigyo1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2shuJigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2shuJigyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2shuJigyo1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2shuJigyo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2shuJigyo1.Location = New System.Drawing.Point(247, 320)
        Me.txt2shuJigyo1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt2shuJigyo1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2shuJigyo1.Name = "txt2shuJigyo1"
        Me.txt2shuJigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2shuJigyo1.Size = New System.Drawing.Size(160, 25)
        Me.txt2shuJigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuJigyo1.TabIndex = 7
        Me.txt2shuJigyo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2shuJigyo1.Value = Nothing
        '
        'txt3shuJigyo1
        '
        Me.txt3shuJigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3shuJigyo1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt3shuJigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3shuJigyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3shuJigyo1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3shuJigyo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt3shuJigyo1.Location = New System.Drawing.Point(247, 360)
        Me.txt3shuJigyo1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt3shuJigyo1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3shuJigyo1.Name = "txt3shuJigyo1"
        Me.txt3shuJigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt3shuJigyo1.Size = New System.Drawing.Size(160, 25)
        Me.txt3shuJigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuJigyo1.TabIndex = 8
        Me.txt3shuJigyo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt3shuJigyo1.Value = Nothing
        '
        'txt4shuJigyo1
        '
        Me.txt4shuJigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4shuJigyo1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt4shuJigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4shuJigyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4shuJigyo1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4shuJigyo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt4shuJigyo1.Location = New System.Drawing.Point(247, 398)
        Me.txt4shuJigyo1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt4shuJigyo1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4shuJigyo1.Name = "txt4shuJigyo1"
        Me.txt4shuJigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt4shuJigyo1.Size = New System.Drawing.Size(160, 25)
        Me.txt4shuJigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuJigyo1.TabIndex = 9
        Me.txt4shuJigyo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt4shuJigyo1.Value = Nothing
        '
        'txt5shuJigyo1
        '
        Me.txt5shuJigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5shuJigyo1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt5shuJigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt5shuJigyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5shuJigyo1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt5shuJigyo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt5shuJigyo1.Location = New System.Drawing.Point(247, 437)
        Me.txt5shuJigyo1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt5shuJigyo1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5shuJigyo1.Name = "txt5shuJigyo1"
        Me.txt5shuJigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt5shuJigyo1.Size = New System.Drawing.Size(160, 25)
        Me.txt5shuJigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuJigyo1.TabIndex = 10
        Me.txt5shuJigyo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt5shuJigyo1.Value = Nothing
        '
        'txt1shuJigyo2
        '
        Me.txt1shuJigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt1shuJigyo2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt1shuJigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt1shuJigyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuJigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1shuJigyo2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt1shuJigyo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt1shuJigyo2.Location = New System.Drawing.Point(568, 280)
        Me.txt1shuJigyo2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt1shuJigyo2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt1shuJigyo2.Name = "txt1shuJigyo2"
        Me.txt1shuJigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt1shuJigyo2.Size = New System.Drawing.Size(160, 25)
        Me.txt1shuJigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt1shuJigyo2.TabIndex = 18
        Me.txt1shuJigyo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt1shuJigyo2.Value = Nothing
        '
        'txt2shuJigyo2
        '
        Me.txt2shuJigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2shuJigyo2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2shuJigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2shuJigyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuJigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2shuJigyo2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2shuJigyo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2shuJigyo2.Location = New System.Drawing.Point(568, 320)
        Me.txt2shuJigyo2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt2shuJigyo2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt2shuJigyo2.Name = "txt2shuJigyo2"
        Me.txt2shuJigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2shuJigyo2.Size = New System.Drawing.Size(160, 25)
        Me.txt2shuJigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2shuJigyo2.TabIndex = 19
        Me.txt2shuJigyo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2shuJigyo2.Value = Nothing
        '
        'txt3shuJigyo2
        '
        Me.txt3shuJigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3shuJigyo2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt3shuJigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3shuJigyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuJigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3shuJigyo2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3shuJigyo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt3shuJigyo2.Location = New System.Drawing.Point(568, 360)
        Me.txt3shuJigyo2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt3shuJigyo2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt3shuJigyo2.Name = "txt3shuJigyo2"
        Me.txt3shuJigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt3shuJigyo2.Size = New System.Drawing.Size(160, 25)
        Me.txt3shuJigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt3shuJigyo2.TabIndex = 20
        Me.txt3shuJigyo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt3shuJigyo2.Value = Nothing
        '
        'txt2Shurui75Over10
        '
        Me.txt2Shurui75Over10.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt2Shurui75Over10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2Shurui75Over10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2Shurui75Over10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2Shurui75Over10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2Shurui75Over10.Location = New System.Drawing.Point(568, 849)
        Me.txt2Shurui75Over10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt2Shurui75Over10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt2Shurui75Over10.Name = "txt2Shurui75Over10"
        Me.txt2Shurui75Over10.ReadOnly = True
        Me.txt2Shurui75Over10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2Shurui75Over10.Size = New System.Drawing.Size(160, 24)
        Me.txt2Shurui75Over10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over10.TabIndex = 35
        Me.txt2Shurui75Over10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2Shurui75Over10.Value = Nothing
        '
        'txt2Shurui75Over9
        '
        Me.txt2Shurui75Over9.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt2Shurui75Over9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2Shurui75Over9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2Shurui75Over9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2Shurui75Over9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2Shurui75Over9.Location = New System.Drawing.Point(568, 820)
        Me.txt2Shurui75Over9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt2Shurui75Over9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt2Shurui75Over9.Name = "txt2Shurui75Over9"
        Me.txt2Shurui75Over9.ReadOnly = True
        Me.txt2Shurui75Over9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2Shurui75Over9.Size = New System.Drawing.Size(160, 24)
        Me.txt2Shurui75Over9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over9.TabIndex = 34
        Me.txt2Shurui75Over9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2Shurui75Over9.Value = Nothing
        '
        'txt2Shurui75Over8
        '
        Me.txt2Shurui75Over8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt2Shurui75Over8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2Shurui75Over8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2Shurui75Over8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2Shurui75Over8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2Shurui75Over8.Location = New System.Drawing.Point(568, 791)
        Me.txt2Shurui75Over8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt2Shurui75Over8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt2Shurui75Over8.Name = "txt2Shurui75Over8"
        Me.txt2Shurui75Over8.ReadOnly = True
        Me.txt2Shurui75Over8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2Shurui75Over8.Size = New System.Drawing.Size(160, 24)
        Me.txt2Shurui75Over8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over8.TabIndex = 33
        Me.txt2Shurui75Over8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2Shurui75Over8.Value = Nothing
        '
        'txt2Shurui75Over7
        '
        Me.txt2Shurui75Over7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt2Shurui75Over7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2Shurui75Over7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2Shurui75Over7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2Shurui75Over7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2Shurui75Over7.Location = New System.Drawing.Point(568, 762)
        Me.txt2Shurui75Over7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt2Shurui75Over7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt2Shurui75Over7.Name = "txt2Shurui75Over7"
        Me.txt2Shurui75Over7.ReadOnly = True
        Me.txt2Shurui75Over7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2Shurui75Over7.Size = New System.Drawing.Size(160, 24)
        Me.txt2Shurui75Over7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over7.TabIndex = 32
        Me.txt2Shurui75Over7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2Shurui75Over7.Value = Nothing
        '
        'txt2Shurui75Over6
        '
        Me.txt2Shurui75Over6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt2Shurui75Over6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt2Shurui75Over6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearCurrentFieldOnly
        Me.txt2Shurui75Over6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2Shurui75Over6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt2Shurui75Over6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt2Shurui75Over6.Location = New System.Drawing.Point(568, 733)
        Me.txt2Shurui75Over6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt2Shurui75Over6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt2Shurui75Over6.Name = "txt2Shurui75Over6"
        Me.txt2Shurui75Over6.ReadOnly = True
        Me.txt2Shurui75Over6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt2Shurui75Over6.Size = New System.Drawing.Size(160, 24)
        Me.txt2Shurui75Over6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt2Shurui75Over6.TabIndex = 31
        Me.txt2Shurui75Over6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt2Shurui75Over6.Value = Nothing

    End Sub
End Class
