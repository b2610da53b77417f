Partial Public Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase
#Region " Windows フォーム デザイナーで生成されたコード "

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblNogyoKazei29x1
        '
        lblNogyoKazei29x1.Text = "29"
        '
        'txtNogyoKazeiName29
        '
        Me.txtNogyoKazeiName29.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiName29.HighlightText = True
        Me.txtNogyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName29.Location = New System.Drawing.Point(30, 1304)
        Me.txtNogyoKazeiName29.MaxLength = 16
        Me.txtNogyoKazeiName29.Name = "txtNogyoKazeiName29"
        Me.txtNogyoKazeiName29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazeiName29.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName29.TabIndex = 120
        Me.txtNogyoKazeiName29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazeiName29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtNogyoKazei28E
        '
        Me.txtNogyoKazei28E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei28E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28E.Location = New System.Drawing.Point(748, 1263)
        Me.txtNogyoKazei28E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28E.Name = "txtNogyoKazei28E"
        Me.txtNogyoKazei28E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei28E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28E.TabIndex = 119
        Me.txtNogyoKazei28E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei28E.Value = Nothing
        '
        'txtNogyoKazei28D
        '
        Me.txtNogyoKazei28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei28D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28D.Location = New System.Drawing.Point(605, 1263)
        Me.txtNogyoKazei28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28D.Name = "txtNogyoKazei28D"
        Me.txtNogyoKazei28D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei28D.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28D.TabIndex = 118
        Me.txtNogyoKazei28D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei28D.Value = Nothing
        '
        'txtNogyoKazei28C
        '
        Me.txtNogyoKazei28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei28C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei28C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei28C.Location = New System.Drawing.Point(462, 1263)
        Me.txtNogyoKazei28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28C.Name = "txtNogyoKazei28C"
        Me.txtNogyoKazei28C.ReadOnly = True
        Me.txtNogyoKazei28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei28C.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28C.TabIndex = 117
        Me.txtNogyoKazei28C.TabStop = False
        Me.txtNogyoKazei28C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei28C.Value = Nothing
        '
        'txtNogyoKazei28B
        '
        Me.txtNogyoKazei28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28B.Location = New System.Drawing.Point(319, 1263)
        Me.txtNogyoKazei28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28B.Name = "txtNogyoKazei28B"
        Me.txtNogyoKazei28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei28B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28B.TabIndex = 116
        Me.txtNogyoKazei28B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei28B.Value = Nothing
        '
        'txtNogyoKazei28A
        '
        Me.txtNogyoKazei28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei28A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28A.Location = New System.Drawing.Point(176, 1263)
        Me.txtNogyoKazei28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28A.Name = "txtNogyoKazei28A"
        Me.txtNogyoKazei28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei28A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28A.TabIndex = 115
        Me.txtNogyoKazei28A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei28A.Value = Nothing
        '
        'lblNogyoKazei28x2
        '
        Me.lblNogyoKazei28x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei28x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei28x2.IsEllipse = True
        Me.lblNogyoKazei28x2.Location = New System.Drawing.Point(156, 1269)
        Me.lblNogyoKazei28x2.Name = "lblNogyoKazei28x2"
        Me.lblNogyoKazei28x2.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei28x2.TabIndex = 1151
        Me.lblNogyoKazei28x2.TabStop = False
        Me.lblNogyoKazei28x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei28x1
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei28x1.Appearance = Appearance44
        Me.lblNogyoKazei28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei28x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei28x1.Location = New System.Drawing.Point(152, 1255)
        Me.lblNogyoKazei28x1.Name = "lblNogyoKazei28x1"
        Me.lblNogyoKazei28x1.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei28x1.TabIndex = 1150
        Me.lblNogyoKazei28x1.Text = "28"
        '
        'txtNogyoKazeiName28
        '
        Me.txtNogyoKazeiName28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiName28.HighlightText = True
        Me.txtNogyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName28.Location = New System.Drawing.Point(30, 1263)
        Me.txtNogyoKazeiName28.MaxLength = 16
        Me.txtNogyoKazeiName28.Name = "txtNogyoKazeiName28"
        Me.txtNogyoKazeiName28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazeiName28.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName28.TabIndex = 114
        Me.txtNogyoKazeiName28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazeiName28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtNogyoKazei27E
        '
        Me.txtNogyoKazei27E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei27E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27E.Location = New System.Drawing.Point(748, 1223)
        Me.txtNogyoKazei27E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27E.Name = "txtNogyoKazei27E"
        Me.txtNogyoKazei27E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei27E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27E.TabIndex = 113
        Me.txtNogyoKazei27E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei27E.Value = Nothing
        '
        'txtNogyoKazei27D
        '
        Me.txtNogyoKazei27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27D.Location = New System.Drawing.Point(605, 1223)
        Me.txtNogyoKazei27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27D.Name = "txtNogyoKazei27D"
        Me.txtNogyoKazei27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei27D.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27D.TabIndex = 112
        Me.txtNogyoKazei27D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei27D.Value = Nothing
        '
        'txtNogyoKazei27C
        '
        Me.txtNogyoKazei27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei27C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei27C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei27C.Location = New System.Drawing.Point(462, 1223)
        Me.txtNogyoKazei27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27C.Name = "txtNogyoKazei27C"
        Me.txtNogyoKazei27C.ReadOnly = True
        Me.txtNogyoKazei27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei27C.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27C.TabIndex = 111
        Me.txtNogyoKazei27C.TabStop = False
        Me.txtNogyoKazei27C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei27C.Value = Nothing
        '
        'txtNogyoKazei27B
        '
        Me.txtNogyoKazei27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27B.Location = New System.Drawing.Point(319, 1223)
        Me.txtNogyoKazei27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27B.Name = "txtNogyoKazei27B"
        Me.txtNogyoKazei27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei27B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27B.TabIndex = 110
        Me.txtNogyoKazei27B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei27B.Value = Nothing
        '
        'txtNogyoKazei27A
        '
        Me.txtNogyoKazei27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei27A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27A.Location = New System.Drawing.Point(176, 1223)
        Me.txtNogyoKazei27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27A.Name = "txtNogyoKazei27A"
        Me.txtNogyoKazei27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei27A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27A.TabIndex = 109
        Me.txtNogyoKazei27A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei27A.Value = Nothing
        '
        'lblNogyoKazei27x2
        '
        Me.lblNogyoKazei27x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei27x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei27x2.IsEllipse = True
        Me.lblNogyoKazei27x2.Location = New System.Drawing.Point(156, 1228)
        Me.lblNogyoKazei27x2.Name = "lblNogyoKazei27x2"
        Me.lblNogyoKazei27x2.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei27x2.TabIndex = 1143
        Me.lblNogyoKazei27x2.TabStop = False
        Me.lblNogyoKazei27x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei27x1
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei27x1.Appearance = Appearance45
        Me.lblNogyoKazei27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei27x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei27x1.Location = New System.Drawing.Point(152, 1214)
        Me.lblNogyoKazei27x1.Name = "lblNogyoKazei27x1"
        Me.lblNogyoKazei27x1.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei27x1.TabIndex = 1142
        Me.lblNogyoKazei27x1.Text = "27"
        '
        'txtNogyoKazeiName27
        '
        Me.txtNogyoKazeiName27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiName27.HighlightText = True
        Me.txtNogyoKazeiName27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName27.Location = New System.Drawing.Point(30, 1223)
        Me.txtNogyoKazeiName27.MaxLength = 16
        Me.txtNogyoKazeiName27.Name = "txtNogyoKazeiName27"
        Me.txtNogyoKazeiName27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazeiName27.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName27.TabIndex = 108
        Me.txtNogyoKazeiName27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNogyoKazeiName27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtNogyoKazei26B
        '
        Me.txtNogyoKazei26B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei26B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei26B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei26B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei26B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei26B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei26B.Location = New System.Drawing.Point(319, 1181)
        Me.txtNogyoKazei26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei26B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei26B.Name = "txtNogyoKazei26B"
        Me.txtNogyoKazei26B.ReadOnly = True
        Me.txtNogyoKazei26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei26B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei26B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26B.TabIndex = 107
        Me.txtNogyoKazei26B.TabStop = False
        Me.txtNogyoKazei26B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei26B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei26B.Value = Nothing
        '
        'txtNogyoKazei26A
        '
        Me.txtNogyoKazei26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei26A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNogyoKazei26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei26A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei26A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei26A.Location = New System.Drawing.Point(176, 1181)
        Me.txtNogyoKazei26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei26A.Name = "txtNogyoKazei26A"
        Me.txtNogyoKazei26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtNogyoKazei26A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei26A.TabIndex = 106
        Me.txtNogyoKazei26A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei26A.Value = Nothing
        '
        'lblNogyoKazei26x3
        '
        Me.lblNogyoKazei26x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei26x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei26x3.IsEllipse = True
        Me.lblNogyoKazei26x3.Location = New System.Drawing.Point(156, 1187)
        Me.lblNogyoKazei26x3.Name = "lblNogyoKazei26x3"
    End Sub

#End Region

End Class
