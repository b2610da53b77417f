Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase

#Region "生成コード"
    ''' <summary>
    ''' 画面のコントロールの初期化
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'txtShiireKojo7Ro
        '
        Me.txtShiireKojo7Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo7Ro.Name = "txtShiireKojo7Ro"
        Me.txtShiireKojo7Ro.ReadOnly = True
        Me.txtShiireKojo7Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo7Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo7Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7Ro.TabIndex = 0
        Me.txtShiireKojo7Ro.TabStop = False
        Me.txtShiireKojo7Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo7Ro.Value = Nothing
        '
        'txtShiireKojo7I
        '
        Me.txtShiireKojo7I.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo7I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo7I.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo7I.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo7I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo7I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo7I.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo7I.Location = New System.Drawing.Point(267, 309)
        Me.txtShiireKojo7I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo7I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo7I.Name = "txtShiireKojo7I"
        Me.txtShiireKojo7I.ReadOnly = True
        Me.txtShiireKojo7I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo7I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo7I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo7I.TabIndex = 0
        Me.txtShiireKojo7I.TabStop = False
        Me.txtShiireKojo7I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo7I.Value = Nothing
        '
        'txtShiireKojo6Kazeishiire
        '
        Me.txtShiireKojo6Kazeishiire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo6Kazeishiire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo6Kazeishiire.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo6Kazeishiire.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo6Kazeishiire.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6Kazeishiire.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6Kazeishiire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo6Kazeishiire.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6Kazeishiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo6Kazeishiire.Location = New System.Drawing.Point(635, 271)
        Me.txtShiireKojo6Kazeishiire.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo6Kazeishiire.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo6Kazeishiire.Name = "txtShiireKojo6Kazeishiire"
        Me.txtShiireKojo6Kazeishiire.ReadOnly = True
        Me.txtShiireKojo6Kazeishiire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo6Kazeishiire.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo6Kazeishiire.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6Kazeishiire.TabIndex = 0
        Me.txtShiireKojo6Kazeishiire.TabStop = False
        Me.txtShiireKojo6Kazeishiire.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo6Kazeishiire.Value = Nothing
        '
        'txtShiireKojo6Ro
        '
        Me.txtShiireKojo6Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo6Ro.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo6Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6Ro.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo6Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6Ro.Location = New System.Drawing.Point(451, 271)
        Me.txtShiireKojo6Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo6Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo6Ro.Name = "txtShiireKojo6Ro"
        Me.txtShiireKojo6Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo6Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo6Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6Ro.TabIndex = 10
        Me.txtShiireKojo6Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo6Ro.Value = Nothing
        '
        'txtShiireKojo6I
        '
        Me.txtShiireKojo6I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo6I.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo6I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo6I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo6I.Location = New System.Drawing.Point(267, 271)
        Me.txtShiireKojo6I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo6I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo6I.Name = "txtShiireKojo6I"
        Me.txtShiireKojo6I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo6I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo6I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo6I.TabIndex = 9
        Me.txtShiireKojo6I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo6I.Value = Nothing
        '
        'txtShiireKojo5Kazeishiire
        '
        Me.txtShiireKojo5Kazeishiire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo5Kazeishiire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo5Kazeishiire.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo5Kazeishiire.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo5Kazeishiire.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5Kazeishiire.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5Kazeishiire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo5Kazeishiire.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5Kazeishiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo5Kazeishiire.Location = New System.Drawing.Point(635, 231)
        Me.txtShiireKojo5Kazeishiire.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo5Kazeishiire.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo5Kazeishiire.Name = "txtShiireKojo5Kazeishiire"
        Me.txtShiireKojo5Kazeishiire.ReadOnly = True
        Me.txtShiireKojo5Kazeishiire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo5Kazeishiire.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo5Kazeishiire.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5Kazeishiire.TabIndex = 0
        Me.txtShiireKojo5Kazeishiire.TabStop = False
        Me.txtShiireKojo5Kazeishiire.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo5Kazeishiire.Value = Nothing
        '
        'txtShiireKojo4Kazeishiire
        '
        Me.txtShiireKojo4Kazeishiire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4Kazeishiire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo4Kazeishiire.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo4Kazeishiire.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4Kazeishiire.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4Kazeishiire.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4Kazeishiire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo4Kazeishiire.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4Kazeishiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo4Kazeishiire.Location = New System.Drawing.Point(635, 190)
        Me.txtShiireKojo4Kazeishiire.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo4Kazeishiire.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo4Kazeishiire.Name = "txtShiireKojo4Kazeishiire"
        Me.txtShiireKojo4Kazeishiire.ReadOnly = True
        Me.txtShiireKojo4Kazeishiire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo4Kazeishiire.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo4Kazeishiire.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4Kazeishiire.TabIndex = 0
        Me.txtShiireKojo4Kazeishiire.TabStop = False
        Me.txtShiireKojo4Kazeishiire.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo4Kazeishiire.Value = Nothing
        '
        'txtShiireKojo4Ro
        '
        Me.txtShiireKojo4Ro.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo4Ro.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo4Ro.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4Ro.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo4Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4Ro.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo4Ro.Location = New System.Drawing.Point(451, 190)
        Me.txtShiireKojo4Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo4Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo4Ro.Name = "txtShiireKojo4Ro"
        Me.txtShiireKojo4Ro.ReadOnly = True
        Me.txtShiireKojo4Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo4Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo4Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4Ro.TabIndex = 0
        Me.txtShiireKojo4Ro.TabStop = False
        Me.txtShiireKojo4Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo4Ro.Value = Nothing
        '
        'txtShiireKojo4I
        '
        Me.txtShiireKojo4I.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo4I.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo4I.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo4I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo4I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo4I.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo4I.Location = New System.Drawing.Point(267, 190)
        Me.txtShiireKojo4I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo4I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo4I.Name = "txtShiireKojo4I"
        Me.txtShiireKojo4I.ReadOnly = True
        Me.txtShiireKojo4I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo4I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo4I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo4I.TabIndex = 0
        Me.txtShiireKojo4I.TabStop = False
        Me.txtShiireKojo4I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo4I.Value = Nothing
        '
        'txtShiireKojo3Kazeishiire
        '
        Me.txtShiireKojo3Kazeishiire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo3Kazeishiire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo3Kazeishiire.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo3Kazeishiire.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo3Kazeishiire.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3Kazeishiire.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3Kazeishiire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo3Kazeishiire.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3Kazeishiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo3Kazeishiire.Location = New System.Drawing.Point(635, 149)
        Me.txtShiireKojo3Kazeishiire.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo3Kazeishiire.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo3Kazeishiire.Name = "txtShiireKojo3Kazeishiire"
        Me.txtShiireKojo3Kazeishiire.ReadOnly = True
        Me.txtShiireKojo3Kazeishiire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo3Kazeishiire.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo3Kazeishiire.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3Kazeishiire.TabIndex = 0
        Me.txtShiireKojo3Kazeishiire.TabStop = False
        Me.txtShiireKojo3Kazeishiire.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo3Kazeishiire.Value = Nothing
        '
        'txtShiireKojo3Ro
        '
        Me.txtShiireKojo3Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo3Ro.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo3Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3Ro.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo3Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3Ro.Location = New System.Drawing.Point(451, 149)
        Me.txtShiireKojo3Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo3Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo3Ro.Name = "txtShiireKojo3Ro"
        Me.txtShiireKojo3Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo3Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo3Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3Ro.TabIndex = 6
        Me.txtShiireKojo3Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo3Ro.Value = Nothing
        '
        'txtShiireKojo3I
        '
        Me.txtShiireKojo3I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo3I.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo3I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo3I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo3I.Location = New System.Drawing.Point(267, 149)
        Me.txtShiireKojo3I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo3I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo3I.Name = "txtShiireKojo3I"
        Me.txtShiireKojo3I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo3I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo3I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo3I.TabIndex = 5
        Me.txtShiireKojo3I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo3I.Value = Nothing
        '
        'txtShiireKojo2Kazeishiire
        '
        Me.txtShiireKojo2Kazeishiire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo2Kazeishiire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo2Kazeishiire.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo2Kazeishiire.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo2Kazeishiire.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2Kazeishiire.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2Kazeishiire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo2Kazeishiire.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo2Kazeishiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo2Kazeishiire.Location = New System.Drawing.Point(635, 110)
        Me.txtShiireKojo2Kazeishiire.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo2Kazeishiire.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo2Kazeishiire.Name = "txtShiireKojo2Kazeishiire"
        Me.txtShiireKojo2Kazeishiire.ReadOnly = True
        Me.txtShiireKojo2Kazeishiire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo2Kazeishiire.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo2Kazeishiire.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo2Kazeishiire.TabIndex = 0
        Me.txtShiireKojo2Kazeishiire.TabStop = False
        Me.txtShiireKojo2Kazeishiire.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo2Kazeishiire.Value = Nothing
        '
        'txtShiireKojo5Ro
        '
        Me.txtShiireKojo5Ro.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiireKojo5Ro.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo5Ro.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo5Ro.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5Ro.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5Ro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo5Ro.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5Ro.Location = New System.Drawing.Point(451, 231)
        Me.txtShiireKojo5Ro.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo5Ro.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo5Ro.Name = "txtShiireKojo5Ro"
        Me.txtShiireKojo5Ro.ReadOnly = True
        Me.txtShiireKojo5Ro.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo5Ro.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo5Ro.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5Ro.TabIndex = 8
        Me.txtShiireKojo5Ro.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo5Ro.Value = Nothing
        '
        'txtShiireKojo5I
        '
        Me.txtShiireKojo5I.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiireKojo5I.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiireKojo5I.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrEmpty
        Me.txtShiireKojo5I.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5I.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5I.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo5I.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo5I.Location = New System.Drawing.Point(267, 231)
        Me.txtShiireKojo5I.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShiireKojo5I.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo5I.Name = "txtShiireKojo5I"
        Me.txtShiireKojo5I.ReadOnly = True
        Me.txtShiireKojo5I.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireKojo5I.Size = New System.Drawing.Size(165, 25)
        Me.txtShiireKojo5I.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo5I.TabIndex = 7
        Me.txtShiireKojo5I.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiireKojo5I.Value = Nothing
    End Sub
#End Region

End Class
