Partial Public Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazei32E
        '
        Me.txtJigyoKazei32E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32E.Name = "txtJigyoKazei32E"
        Me.txtJigyoKazei32E.ReadOnly = True
        Me.txtJigyoKazei32E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei32E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32E.TabIndex = 156
        Me.txtJigyoKazei32E.TabStop = False
        Me.txtJigyoKazei32E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32E.Value = Nothing
        '
        'txtJigyoKazei32D
        '
        Me.txtJigyoKazei32D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei32D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32D.Location = New System.Drawing.Point(606, 1334)
        Me.txtJigyoKazei32D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32D.Name = "txtJigyoKazei32D"
        Me.txtJigyoKazei32D.ReadOnly = True
        Me.txtJigyoKazei32D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei32D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei32D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32D.TabIndex = 155
        Me.txtJigyoKazei32D.TabStop = False
        Me.txtJigyoKazei32D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32D.Value = Nothing
        '
        'txtJigyoKazei32C
        '
        Me.txtJigyoKazei32C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32C.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei32C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32C.Location = New System.Drawing.Point(464, 1334)
        Me.txtJigyoKazei32C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32C.Name = "txtJigyoKazei32C"
        Me.txtJigyoKazei32C.ReadOnly = True
        Me.txtJigyoKazei32C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei32C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32C.TabIndex = 154
        Me.txtJigyoKazei32C.TabStop = False
        Me.txtJigyoKazei32C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32C.Value = Nothing
        '
        'txtJigyoKazei32B
        '
        Me.txtJigyoKazei32B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei32B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32B.Location = New System.Drawing.Point(319, 1334)
        Me.txtJigyoKazei32B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32B.Name = "txtJigyoKazei32B"
        Me.txtJigyoKazei32B.ReadOnly = True
        Me.txtJigyoKazei32B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei32B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32B.TabIndex = 153
        Me.txtJigyoKazei32B.TabStop = False
        Me.txtJigyoKazei32B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32B.Value = Nothing
        '
        'txtJigyoKazei32A
        '
        Me.txtJigyoKazei32A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32A.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei32A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32A.Location = New System.Drawing.Point(176, 1334)
        Me.txtJigyoKazei32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32A.Name = "txtJigyoKazei32A"
        Me.txtJigyoKazei32A.ReadOnly = True
        Me.txtJigyoKazei32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei32A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32A.TabIndex = 152
        Me.txtJigyoKazei32A.TabStop = False
        Me.txtJigyoKazei32A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32A.Value = Nothing
        '
        'lblJigyoKazei32x3
        '
        Me.lblJigyoKazei32x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei32x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei32x3.IsEllipse = True
        Me.lblJigyoKazei32x3.Location = New System.Drawing.Point(156, 1339)
        Me.lblJigyoKazei32x3.Name = "lblJigyoKazei32x3"
        Me.lblJigyoKazei32x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei32x3.TabIndex = 1183
        Me.lblJigyoKazei32x3.TabStop = False
        Me.lblJigyoKazei32x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei32x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei32x2.Appearance = Appearance1
        Me.lblJigyoKazei32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei32x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei32x2.Location = New System.Drawing.Point(152, 1325)
        Me.lblJigyoKazei32x2.Name = "lblJigyoKazei32x2"
        Me.lblJigyoKazei32x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei32x2.TabIndex = 1182
        Me.lblJigyoKazei32x2.Text = "32"
        '
        'lblJigyoKazei32x1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei32x1.Appearance = Appearance2
        Me.lblJigyoKazei32x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei32x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei32x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei32x1.Location = New System.Drawing.Point(28, 1327)
        Me.lblJigyoKazei32x1.Name = "lblJigyoKazei32x1"
        Me.lblJigyoKazei32x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei32x1.TabIndex = 1181
        Me.lblJigyoKazei32x1.Text = "計"
        '
        'txtJigyoKazei31E
        '
        Me.txtJigyoKazei31E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31E.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei31E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31E.Location = New System.Drawing.Point(748, 1292)
        Me.txtJigyoKazei31E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei31E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei31E.Name = "txtJigyoKazei31E"
        Me.txtJigyoKazei31E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei31E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei31E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31E.TabIndex = 149
        Me.txtJigyoKazei31E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei31E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei31E.Value = Nothing
        '
        'txtJigyoKazei31D
        '
        Me.txtJigyoKazei31D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei31D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31D.Location = New System.Drawing.Point(606, 1292)
        Me.txtJigyoKazei31D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei31D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei31D.Name = "txtJigyoKazei31D"
        Me.txtJigyoKazei31D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei31D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei31D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31D.TabIndex = 148
        Me.txtJigyoKazei31D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei31D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei31D.Value = Nothing
        '
        'txtJigyoKazei31C
        '
        Me.txtJigyoKazei31C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei31C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31C.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei31C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei31C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei31C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei31C.Location = New System.Drawing.Point(462, 1292)
        Me.txtJigyoKazei31C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei31C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei31C.Name = "txtJigyoKazei31C"
        Me.txtJigyoKazei31C.ReadOnly = True
        Me.txtJigyoKazei31C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei31C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei31C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31C.TabIndex = 147
        Me.txtJigyoKazei31C.TabStop = False
        Me.txtJigyoKazei31C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei31C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei31C.Value = Nothing
        '
        'txtJigyoKazei31B
        '
        Me.txtJigyoKazei31B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31B.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei31B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31B.Location = New System.Drawing.Point(319, 1292)
        Me.txtJigyoKazei31B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei31B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei31B.Name = "txtJigyoKazei31B"
        Me.txtJigyoKazei31B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei31B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei31B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31B.TabIndex = 146
        Me.txtJigyoKazei31B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei31B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei31B.Value = Nothing
        '
        'txtJigyoKazei31A
        '
        Me.txtJigyoKazei31A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31A.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei31A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31A.Location = New System.Drawing.Point(176, 1292)
        Me.txtJigyoKazei31A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei31A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei31A.Name = "txtJigyoKazei31A"
        Me.txtJigyoKazei31A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei31A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei31A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31A.TabIndex = 145
        Me.txtJigyoKazei31A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei31A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei31A.Value = Nothing
        '
        'lblJigyoKazei31x3
        '
        Me.lblJigyoKazei31x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei31x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei31x3.IsEllipse = True
        Me.lblJigyoKazei31x3.Location = New System.Drawing.Point(156, 1298)
        Me.lblJigyoKazei31x3.Name = "lblJigyoKazei31x3"
        Me.lblJigyoKazei31x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei31x3.TabIndex = 1175
        Me.lblJigyoKazei31x3.TabStop = False
        Me.lblJigyoKazei31x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei31x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei31x2.Appearance = Appearance3
        Me.lblJigyoKazei31x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei31x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei31x2.Location = New System.Drawing.Point(152, 1284)
        Me.lblJigyoKazei31x2.Name = "lblJigyoKazei31x2"
        Me.lblJigyoKazei31x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei31x2.TabIndex = 1174
        Me.lblJigyoKazei31x2.Text = "31"
        '
        'lblJigyoKazei31x1
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei31x1.Appearance = Appearance4
        Me.lblJigyoKazei31x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei31x1.JustifyFull = True
        Me.lblJigyoKazei31x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei31x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei31x1.Location = New System.Drawing.Point(28, 1284)
        Me.lblJigyoKazei31x1.Name = "lblJigyoKazei31x1"
        Me.lblJigyoKazei31x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei31x1.TabIndex = 1173
        Me.lblJigyoKazei31x1.Text = "雑費"
        '
        'txtJigyoKazei30E
        '
        Me.txtJigyoKazei30E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei30E.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei30E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei30E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30E.Location = New System.Drawing.Point(748, 1251)
        Me.txtJigyoKazei30E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei30E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei30E.Name = "txtJigyoKazei30E"
        Me.txtJigyoKazei30E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei30E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei30E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30E.TabIndex = 142
        Me.txtJigyoKazei30E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei30E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei30E.Value = Nothing
        '
        'txtJigyoKazei30D
        '
        Me.txtJigyoKazei30D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei30D.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei30D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei30D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei30D.Location = New System.Drawing.Point(606, 1251)
        Me.txtJigyoKazei30D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei30D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei30D.Name = "txtJigyoKazei30D"
        Me.txtJigyoKazei30D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei30D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei30D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30D.TabIndex = 141
        Me.txtJigyoKazei30D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei30D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei30D.Value = Nothing
        '
        'txtJigyoKazei30C
        '
        Me.txtJigyoKazei30C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei30C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei30C.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtJigyoKazei30C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei30C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei30C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei30C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei30C.Location = New System.Drawing.Point(462, 1251)
        Me.txtJigyoKazei30C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei30C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei30C.Name = "txtJigyoKazei30C"
        Me.txtJigyoKazei30C.ReadOnly = True
        Me.txtJigyoKazei30C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei30C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei30C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei30C.TabIndex = 140
        Me.txtJigyoKazei30C.TabStop = False
        Me.txtJigyoKazei30C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei30C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei30C.Value = Nothing
        '
        'txtJigyoKazei30B
        '
        Me.txtJigyoKazei30B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
