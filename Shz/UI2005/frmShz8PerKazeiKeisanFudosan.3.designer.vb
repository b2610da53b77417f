Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFudosanKazei3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei3D.Name = "txtFudosanKazei3D"
        Me.txtFudosanKazei3D.ReadOnly = True
        Me.txtFudosanKazei3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei3D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei3D.TabIndex = 31
        Me.txtFudosanKazei3D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei3D.Value = Nothing
        '
        'txtFudosanKazei2D
        '
        Me.txtFudosanKazei2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei2D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei2D.Location = New System.Drawing.Point(605, 114)
        Me.txtFudosanKazei2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei2D.Name = "txtFudosanKazei2D"
        Me.txtFudosanKazei2D.ReadOnly = True
        Me.txtFudosanKazei2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei2D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei2D.TabIndex = 25
        Me.txtFudosanKazei2D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei2D.Value = Nothing
        '
        'txtFudosanKazei3E
        '
        Me.txtFudosanKazei3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei3E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3E.Location = New System.Drawing.Point(748, 155)
        Me.txtFudosanKazei3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei3E.Name = "txtFudosanKazei3E"
        Me.txtFudosanKazei3E.ReadOnly = True
        Me.txtFudosanKazei3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei3E.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei3E.TabIndex = 32
        Me.txtFudosanKazei3E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei3E.Value = Nothing
        '
        'txtFudosanKazei2E
        '
        Me.txtFudosanKazei2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei2E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei2E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei2E.Location = New System.Drawing.Point(748, 114)
        Me.txtFudosanKazei2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei2E.Name = "txtFudosanKazei2E"
        Me.txtFudosanKazei2E.ReadOnly = True
        Me.txtFudosanKazei2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei2E.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei2E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei2E.TabIndex = 26
        Me.txtFudosanKazei2E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei2E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei2E.Value = Nothing
        '
        'txtFudosanKazei4A
        '
        Me.txtFudosanKazei4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei4A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei4A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4A.Location = New System.Drawing.Point(176, 196)
        Me.txtFudosanKazei4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei4A.Name = "txtFudosanKazei4A"
        Me.txtFudosanKazei4A.ReadOnly = True
        Me.txtFudosanKazei4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei4A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4A.TabIndex = 33
        Me.txtFudosanKazei4A.TabStop = False
        Me.txtFudosanKazei4A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei4A.Value = Nothing
        '
        'txtFudosanKazei4B
        '
        Me.txtFudosanKazei4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei4B.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei4B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei4B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4B.Location = New System.Drawing.Point(319, 196)
        Me.txtFudosanKazei4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei4B.Name = "txtFudosanKazei4B"
        Me.txtFudosanKazei4B.ReadOnly = True
        Me.txtFudosanKazei4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei4B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4B.TabIndex = 34
        Me.txtFudosanKazei4B.TabStop = False
        Me.txtFudosanKazei4B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei4B.Value = Nothing
        '
        'txtFudosanKazei4C
        '
        Me.txtFudosanKazei4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei4C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei4C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4C.Location = New System.Drawing.Point(462, 196)
        Me.txtFudosanKazei4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei4C.Name = "txtFudosanKazei4C"
        Me.txtFudosanKazei4C.ReadOnly = True
        Me.txtFudosanKazei4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei4C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4C.TabIndex = 35
        Me.txtFudosanKazei4C.TabStop = False
        Me.txtFudosanKazei4C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei4C.Value = Nothing
        '
        'txtFudosanKazei4D
        '
        Me.txtFudosanKazei4D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei4D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei4D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei4D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4D.Location = New System.Drawing.Point(605, 196)
        Me.txtFudosanKazei4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei4D.Name = "txtFudosanKazei4D"
        Me.txtFudosanKazei4D.ReadOnly = True
        Me.txtFudosanKazei4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei4D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4D.TabIndex = 36
        Me.txtFudosanKazei4D.TabStop = False
        Me.txtFudosanKazei4D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei4D.Value = Nothing
        '
        'txtFudosanKazei4E
        '
        Me.txtFudosanKazei4E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei4E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei4E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei4E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei4E.Location = New System.Drawing.Point(748, 196)
        Me.txtFudosanKazei4E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei4E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei4E.Name = "txtFudosanKazei4E"
        Me.txtFudosanKazei4E.ReadOnly = True
        Me.txtFudosanKazei4E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei4E.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei4E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei4E.TabIndex = 37
        Me.txtFudosanKazei4E.TabStop = False
        Me.txtFudosanKazei4E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei4E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei4E.Value = Nothing
        '
        'lblFudosanKazei8No
        '
        appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei8No.Appearance = appearance39
        Me.lblFudosanKazei8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei8No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei8No.Location = New System.Drawing.Point(153, 355)
        Me.lblFudosanKazei8No.Name = "lblFudosanKazei8No"
        Me.lblFudosanKazei8No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei8No.TabIndex = 992
        Me.lblFudosanKazei8No.Text = "⑧"
        '
        'lblFudosanKazei9No
        '
        appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance40.TextHAlignAsString = "Center"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei9No.Appearance = appearance40
        Me.lblFudosanKazei9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei9No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei9No.Location = New System.Drawing.Point(153, 396)
        Me.lblFudosanKazei9No.Name = "lblFudosanKazei9No"
        Me.lblFudosanKazei9No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei9No.TabIndex = 999
        Me.lblFudosanKazei9No.Text = "⑨"
        '
        'lblFudosanKazei10No
        '
        appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei10No.Appearance = appearance41
        Me.lblFudosanKazei10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei10No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei10No.Location = New System.Drawing.Point(153, 437)
        Me.lblFudosanKazei10No.Name = "lblFudosanKazei10No"
        Me.lblFudosanKazei10No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei10No.TabIndex = 1006
        Me.lblFudosanKazei10No.Text = "⑩"
        '
        'lblFudosanKazei11No
        '
        appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei11No.Appearance = appearance42
        Me.lblFudosanKazei11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei11No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei11No.Location = New System.Drawing.Point(153, 478)
        Me.lblFudosanKazei11No.Name = "lblFudosanKazei11No"
        Me.lblFudosanKazei11No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei11No.TabIndex = 1013
        Me.lblFudosanKazei11No.Text = "⑪"
        '
        'lblFudosanKazei12No
        '
        appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei12No.Appearance = appearance43
        Me.lblFudosanKazei12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei12No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei12No.Location = New System.Drawing.Point(153, 519)
        Me.lblFudosanKazei12No.Name = "lblFudosanKazei12No"
        Me.lblFudosanKazei12No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei12No.TabIndex = 1020
        Me.lblFudosanKazei12No.Text = "⑫"
        '
        'lblFudosanKazei13No
        '
        appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei13No.Appearance = appearance45
        Me.lblFudosanKazei13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei13No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei13No.Location = New System.Drawing.Point(153, 560)
        Me.lblFudosanKazei13No.Name = "lblFudosanKazei13No"
        Me.lblFudosanKazei13No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei13No.TabIndex = 1027
        Me.lblFudosanKazei13No.Text = "⑬"
        '
        'lblFudosanKazei14No
        '
        appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance44.TextHAlignAsString = "Center"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei14No.Appearance = appearance44
        Me.lblFudosanKazei14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei14No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei14No.Location = New System.Drawing.Point(153, 601)
        Me.lblFudosanKazei14No.Name = "lblFudosanKazei14No"
        Me.lblFudosanKazei14No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei14No.TabIndex = 1034
        Me.lblFudosanKazei14No.Text = "⑭"
        '
        'lblFudosanKazei15No
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei15No.Appearance = Appearance1
        Me.lblFudosanKazei15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei15No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei15No.Location = New System.Drawing.Point(153, 644)
        Me.lblFudosanKazei15No.Name = "lblFudosanKazei15No"
        Me.lblFudosanKazei15No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei15No.TabIndex = 1041
        Me.lblFudosanKazei15No.Text = "⑮"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalBlackLine
        Me.JalnorexLine80.LineWidth = 2
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 639)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine80.TabIndex = 1125
        Me.JalnorexLine80.TabStop = False
        '
        'lblFudosanKazei15
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei15.Appearance = Appearance2
        Me.lblFudosanKazei15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei15.JustifyFull = True
        Me.lblFudosanKazei15.JustifyPaddingLeft = 2
        Me.lblFudosanKazei15.JustifyPaddingRight = 2
        Me.lblFudosanKazei15.Location = New System.Drawing.Point(2, 647)
        Me.lblFudosanKazei15.Name = "lblFudosanKazei15"
        Me.lblFudosanKazei15.Size = New System.Drawing.Size(149, 32)
        Me.lblFudosanKazei15.TabIndex = 1189
        Me.lblFudosanKazei15.Text = "差引金額"
        '
        'txtFudosanKazei15A
        '
        Me.txtFudosanKazei15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei15A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei15A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei15A.Location = New System.Drawing.Point(176, 649)
        Me.txtFudosanKazei15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei15A.Name = "txtFudosanKazei15A"
        Me.txtFudosanKazei15A.ReadOnly = True
        Me.txtFudosanKazei15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei15A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei15A.TabIndex = 79
        Me.txtFudosanKazei15A.TabStop = False
        Me.txtFudosanKazei15A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei15A.Value = Nothing
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalBlackLine
        Me.JalnorexLine81.Location = New System.Drawing.Point(317, 641)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine81.TabIndex = 1193
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalBlackLine
        Me.JalnorexLine82.Location = New System.Drawing.Point(460, 641)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine82.TabIndex = 1194
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalBlackLine
        Me.JalnorexLine83.Location = New System.Drawing.Point(603, 641)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine83.TabIndex = 1195
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalBlackLine
        Me.JalnorexLine84.Location = New System.Drawing.Point(745, 641)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine84.TabIndex = 1196
        Me.JalnorexLine84.TabStop = False
        '
        'txtFudosanKazei2C
        '
        Me.txtFudosanKazei2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei2C.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtFudosanKazei2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtFudosanKazei2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei2C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei2C.Location = New System.Drawing.Point(462, 114)
        Me.txtFudosanKazei2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei2C.Name = "txtFudosanKazei2C"
        Me.txtFudosanKazei2C.ReadOnly = True
    End Sub

End Class
