Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input

Partial Public Class frmShz10PerFuhyo41
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' デザイナのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタを使用して変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtFhyo4_1Kingaku4X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku4X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku4X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku4X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku4X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku4X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku4X.Location = New System.Drawing.Point(181, 192)
        Me.txtFhyo4_1Kingaku4X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku4X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku4X.Name = "txtFhyo4_1Kingaku4X"
        Me.txtFhyo4_1Kingaku4X.ReadOnly = True
        Me.txtFhyo4_1Kingaku4X.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku4X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku4X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4X.TabIndex = 16
        Me.txtFhyo4_1Kingaku4X.TabStop = False
        Me.txtFhyo4_1Kingaku4X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku4X.Value = Nothing
        '
        'txtFhyo4_1Kingaku1_1E
        '
        Me.txtFhyo4_1Kingaku1_1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1E.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku1_1E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1_1E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1E.Location = New System.Drawing.Point(503, 70)
        Me.txtFhyo4_1Kingaku1_1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1_1E.Name = "txtFhyo4_1Kingaku1_1E"
        Me.txtFhyo4_1Kingaku1_1E.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1E.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku1_1E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1E.TabIndex = 6
        Me.txtFhyo4_1Kingaku1_1E.TabStop = False
        Me.txtFhyo4_1Kingaku1_1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku1_1E.Value = Nothing
        '
        'txtFhyo4_1Kingaku1_1D
        '
        Me.txtFhyo4_1Kingaku1_1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1D.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku1_1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1_1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1D.Location = New System.Drawing.Point(342, 70)
        Me.txtFhyo4_1Kingaku1_1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1_1D.Name = "txtFhyo4_1Kingaku1_1D"
        Me.txtFhyo4_1Kingaku1_1D.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1D.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku1_1D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1D.TabIndex = 5
        Me.txtFhyo4_1Kingaku1_1D.TabStop = False
        Me.txtFhyo4_1Kingaku1_1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku1_1D.Value = Nothing
        '
        'txtFhyo4_1Kingaku13E
        '
        Me.txtFhyo4_1Kingaku13E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku13E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku13E.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku13E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku13E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku13E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku13E.Location = New System.Drawing.Point(503, 567)
        Me.txtFhyo4_1Kingaku13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku13E.Name = "txtFhyo4_1Kingaku13E"
        Me.txtFhyo4_1Kingaku13E.ReadOnly = True
        Me.txtFhyo4_1Kingaku13E.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku13E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku13E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku13E.TabIndex = 48
        Me.txtFhyo4_1Kingaku13E.TabStop = False
        Me.txtFhyo4_1Kingaku13E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku13E.Value = Nothing
        '
        'txtFhyo4_1Kingaku15X
        '
        Me.txtFhyo4_1Kingaku15X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku15X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku15X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku15X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku15X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku15X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku15X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku15X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku15X.Location = New System.Drawing.Point(181, 654)
        Me.txtFhyo4_1Kingaku15X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku15X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku15X.Name = "txtFhyo4_1Kingaku15X"
        Me.txtFhyo4_1Kingaku15X.ReadOnly = True
        Me.txtFhyo4_1Kingaku15X.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku15X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku15X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku15X.TabIndex = 53
        Me.txtFhyo4_1Kingaku15X.TabStop = False
        Me.txtFhyo4_1Kingaku15X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku15X.Value = Nothing
        '
        'txtFhyo4_1Kingaku14X
        '
        Me.txtFhyo4_1Kingaku14X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku14X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku14X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku14X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku14X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku14X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku14X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku14X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku14X.Location = New System.Drawing.Point(181, 614)
        Me.txtFhyo4_1Kingaku14X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku14X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku14X.Name = "txtFhyo4_1Kingaku14X"
        Me.txtFhyo4_1Kingaku14X.ReadOnly = True
        Me.txtFhyo4_1Kingaku14X.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku14X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku14X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku14X.TabIndex = 50
        Me.txtFhyo4_1Kingaku14X.TabStop = False
        Me.txtFhyo4_1Kingaku14X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku14X.Value = Nothing
        '
        'txtFhyo4_1Kingaku13X
        '
        Me.txtFhyo4_1Kingaku13X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku13X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku13X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku13X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku13X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku13X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku13X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku13X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku13X.Location = New System.Drawing.Point(181, 567)
        Me.txtFhyo4_1Kingaku13X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku13X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku13X.Name = "txtFhyo4_1Kingaku13X"
        Me.txtFhyo4_1Kingaku13X.ReadOnly = True
        Me.txtFhyo4_1Kingaku13X.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku13X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku13X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku13X.TabIndex = 47
        Me.txtFhyo4_1Kingaku13X.TabStop = False
        Me.txtFhyo4_1Kingaku13X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku13X.Value = Nothing
        '
        'txtFhyo4_1Kingaku12X
        '
        Me.txtFhyo4_1Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku12X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku12X.Location = New System.Drawing.Point(181, 520)
        Me.txtFhyo4_1Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku12X.Name = "txtFhyo4_1Kingaku12X"
        Me.txtFhyo4_1Kingaku12X.ReadOnly = True
        Me.txtFhyo4_1Kingaku12X.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku12X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku12X.TabIndex = 44
        Me.txtFhyo4_1Kingaku12X.TabStop = False
        Me.txtFhyo4_1Kingaku12X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku12X.Value = Nothing
        '
        'txtFhyo4_1Kingaku11X
        '
        Me.txtFhyo4_1Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku11X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku11X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku11X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku11X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku11X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku11X.Location = New System.Drawing.Point(181, 480)
        Me.txtFhyo4_1Kingaku11X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku11X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku11X.Name = "txtFhyo4_1Kingaku11X"
        Me.txtFhyo4_1Kingaku11X.ReadOnly = True
        Me.txtFhyo4_1Kingaku11X.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku11X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku11X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku11X.TabIndex = 41
        Me.txtFhyo4_1Kingaku11X.TabStop = False
        Me.txtFhyo4_1Kingaku11X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku11X.Value = Nothing
        '
        'lblFhyo4_1Kingaku13x2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku13x2.Appearance = Appearance27
        Me.lblFhyo4_1Kingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku13x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku13x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku13x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku13x2.Location = New System.Drawing.Point(2, 571)
        Me.lblFhyo4_1Kingaku13x2.Name = "lblFhyo4_1Kingaku13x2"
        Me.lblFhyo4_1Kingaku13x2.Size = New System.Drawing.Size(155, 16)
        Me.lblFhyo4_1Kingaku13x2.TabIndex = 917
        Me.lblFhyo4_1Kingaku13x2.Text = "課税標準となる消費税額"
        '
        'txtFhyo4_1Kingaku1_1F
        '
        Me.txtFhyo4_1Kingaku1_1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1F.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku1_1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1_1F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1F.Location = New System.Drawing.Point(664, 70)
        Me.txtFhyo4_1Kingaku1_1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1_1F.Name = "txtFhyo4_1Kingaku1_1F"
        Me.txtFhyo4_1Kingaku1_1F.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1F.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku1_1F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1F.TabIndex = 7
        Me.txtFhyo4_1Kingaku1_1F.TabStop = False
        Me.txtFhyo4_1Kingaku1_1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku1_1F.Value = Nothing
        '
        'txtFhyo4_1Kingaku1_1X
        '
        Me.txtFhyo4_1Kingaku1_1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1X.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku1_1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1_1X.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFhyo4_1Kingaku1_1X.Location = New System.Drawing.Point(181, 70)
        Me.txtFhyo4_1Kingaku1_1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1_1X.Name = "txtFhyo4_1Kingaku1_1X"
        Me.txtFhyo4_1Kingaku1_1X.ReadOnly = True
        Me.txtFhyo4_1Kingaku1_1X.Shortcuts = New ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New KeyActions() {CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1024, KeyActions), CType(1, KeyActions), CType(2, KeyActions)})
        Me.txtFhyo4_1Kingaku1_1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1_1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1X.TabIndex = 4
        Me.txtFhyo4_1Kingaku1_1X.TabStop = False
        Me.txtFhyo4_1Kingaku1_1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_1Kingaku1_1X.Value = Nothing
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 102)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine54.TabIndex = 874
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblFhyo4_1Kingaku1_1x2
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku1_1x2.Appearance = Appearance28
        Me.lblFhyo4_1Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1_1x2.Location = New System.Drawing.Point(2, 83)
        Me.lblFhyo4_1Kingaku1_1x2.Name = "lblFhyo4_1Kingaku1_1x2"
        Me.lblFhyo4_1Kingaku1_1x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku1_1x2.TabIndex = 912
        Me.lblFhyo4_1Kingaku1_1x2.Text = "の対価の額"
        '
        'lblFhyo4_1Kingaku1_1x1
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku1_1x1.Appearance = Appearance33
        Me.lblFhyo4_1Kingaku1_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1_1x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku1_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1_1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1_1x1.Location = New System.Drawing.Point(2, 63)
        Me.lblFhyo4_1Kingaku1_1x1.Name = "lblFhyo4_1Kingaku1_1x1"
        Me.lblFhyo4_1Kingaku1_1x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku1_1x1.TabIndex = 911
        Me.lblFhyo4_1Kingaku1_1x1.Text = "課税資産の譲渡等"
        '
        'lblFhyo4_1Kingaku1_1No
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1_1No.Appearance = Appearance34
        Me.lblFhyo4_1Kingaku1_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1_1No.Location = New System.Drawing.Point(158, 63)
        Me.lblFhyo4_1Kingaku1_1No.Name = "lblFhyo4_1Kingaku1_1No"
        Me.lblFhyo4_1Kingaku1_1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku1_1No.TabIndex = 910
        Me.lblFhyo4_1Kingaku1_1No.Text = "①❘1"
        '
        'txtFhyo4_1Kingaku2E
        '
        Me.txtFhyo4_1Kingaku2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku2E.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFhyo4_1Kingaku2E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku2E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku2E.Location = New System.Drawing.Point(503, 110)
        Me.txtFhyo4_1Kingaku2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku2E.Name = "txtFhyo4_1Kingaku2E"
        Me.txtFhyo4_1Kingaku2E.ReadOnly = True
    End Sub
#End Region
End Class
