Partial Public Class frmShzVR060KazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtJigyoKazei14D
        '
        Me.txtJigyoKazei14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14D.Name = "txtJigyoKazei14D"
        Me.txtJigyoKazei14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei14D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14D.TabIndex = 53
        Me.txtJigyoKazei14D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei14D.Value = Nothing
        '
        'txtJigyoKazei14C
        '
        Me.txtJigyoKazei14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei14C.Location = New System.Drawing.Point(462, 595)
        Me.txtJigyoKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14C.Name = "txtJigyoKazei14C"
        Me.txtJigyoKazei14C.ReadOnly = True
        Me.txtJigyoKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei14C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14C.TabIndex = 52
        Me.txtJigyoKazei14C.TabStop = False
        Me.txtJigyoKazei14C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei14C.Value = Nothing
        '
        'BusinessTaxAmount14B
        '
        Me.BusinessTaxAmount14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount14B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.BusinessTaxAmount14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount14B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount14B.Location = New System.Drawing.Point(319, 595)
        Me.BusinessTaxAmount14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount14B.Name = "txtJigyoKazei14B"
        Me.BusinessTaxAmount14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount14B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount14B.TabIndex = 51
        Me.BusinessTaxAmount14B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount14B.Value = Nothing
        '
        'BusinessTaxAmount14A
        '
        Me.BusinessTaxAmount14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount14A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.BusinessTaxAmount14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount14A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount14A.Location = New System.Drawing.Point(176, 595)
        Me.BusinessTaxAmount14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount14A.Name = "txtJigyoKazei14A"
        Me.BusinessTaxAmount14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount14A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount14A.TabIndex = 50
        Me.BusinessTaxAmount14A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount14A.Value = Nothing
        '
        'BusinessTaxLabel14x2
        '
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel14x2.Appearance = Appearance161
        Me.BusinessTaxLabel14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel14x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel14x2.Location = New System.Drawing.Point(152, 587)
        Me.BusinessTaxLabel14x2.Name = "lblJigyoKazei14x2"
        Me.BusinessTaxLabel14x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel14x2.TabIndex = 1034
        Me.BusinessTaxLabel14x2.Text = "⑭"
        '
        'BusinessTaxLabel14x1
        '
        Appearance162.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance162.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel14x1.Appearance = Appearance162
        Me.BusinessTaxLabel14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel14x1.JustifyFull = True
        Me.BusinessTaxLabel14x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel14x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel14x1.Location = New System.Drawing.Point(28, 587)
        Me.BusinessTaxLabel14x1.Name = "lblJigyoKazei14x1"
        Me.BusinessTaxLabel14x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel14x1.TabIndex = 1033
        Me.BusinessTaxLabel14x1.Text = "接待交際費"
        '
        'txtJigyoKazei13E
        '
        Me.txtJigyoKazei13E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13E.Location = New System.Drawing.Point(748, 554)
        Me.txtJigyoKazei13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13E.Name = "txtJigyoKazei13E"
        Me.txtJigyoKazei13E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei13E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13E.TabIndex = 47
        Me.txtJigyoKazei13E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei13E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei13E.Value = Nothing
        '
        'txtJigyoKazei13D
        '
        Me.txtJigyoKazei13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13D.Location = New System.Drawing.Point(606, 554)
        Me.txtJigyoKazei13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13D.Name = "txtJigyoKazei13D"
        Me.txtJigyoKazei13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13D.TabIndex = 46
        Me.txtJigyoKazei13D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei13D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei13D.Value = Nothing
        '
        'txtJigyoKazei13C
        '
        Me.txtJigyoKazei13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei13C.Location = New System.Drawing.Point(462, 554)
        Me.txtJigyoKazei13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13C.Name = "txtJigyoKazei13C"
        Me.txtJigyoKazei13C.ReadOnly = True
        Me.txtJigyoKazei13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13C.TabIndex = 45
        Me.txtJigyoKazei13C.TabStop = False
        Me.txtJigyoKazei13C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei13C.Value = Nothing
        '
        'BusinessTaxAmount13B
        '
        Me.BusinessTaxAmount13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount13B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.BusinessTaxAmount13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount13B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount13B.Location = New System.Drawing.Point(319, 554)
        Me.BusinessTaxAmount13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount13B.Name = "txtJigyoKazei13B"
        Me.BusinessTaxAmount13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount13B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount13B.TabIndex = 44
        Me.BusinessTaxAmount13B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount13B.Value = Nothing
        '
        'BusinessTaxAmount13A
        '
        Me.BusinessTaxAmount13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount13A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.BusinessTaxAmount13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount13A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount13A.Location = New System.Drawing.Point(176, 554)
        Me.BusinessTaxAmount13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount13A.Name = "txtJigyoKazei13A"
        Me.BusinessTaxAmount13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount13A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount13A.TabIndex = 43
        Me.BusinessTaxAmount13A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount13A.Value = Nothing
        '
        'BusinessTaxLabel13x2
        '
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel13x2.Appearance = Appearance163
        Me.BusinessTaxLabel13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel13x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel13x2.Location = New System.Drawing.Point(152, 546)
        Me.BusinessTaxLabel13x2.Name = "lblJigyoKazei13x2"
        Me.BusinessTaxLabel13x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel13x2.TabIndex = 1027
        Me.BusinessTaxLabel13x2.Text = "⑬"
        '
        'BusinessTaxLabel13x1
        '
        Appearance164.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance164.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel13x1.Appearance = Appearance164
        Me.BusinessTaxLabel13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel13x1.JustifyFull = True
        Me.BusinessTaxLabel13x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel13x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel13x1.Location = New System.Drawing.Point(28, 546)
        Me.BusinessTaxLabel13x1.Name = "lblJigyoKazei13x1"
        Me.BusinessTaxLabel13x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel13x1.TabIndex = 1026
        Me.BusinessTaxLabel13x1.Text = "広告宣伝費"
        '
        'txtJigyoKazei12E
        '
        Me.txtJigyoKazei12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12E.Location = New System.Drawing.Point(748, 513)
        Me.txtJigyoKazei12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei12E.Name = "txtJigyoKazei12E"
        Me.txtJigyoKazei12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12E.TabIndex = 40
        Me.txtJigyoKazei12E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12E.Value = Nothing
        '
        'txtJigyoKazei12D
        '
        Me.txtJigyoKazei12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12D.Location = New System.Drawing.Point(606, 513)
        Me.txtJigyoKazei12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei12D.Name = "txtJigyoKazei12D"
        Me.txtJigyoKazei12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12D.TabIndex = 39
        Me.txtJigyoKazei12D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12D.Value = Nothing
        '
        'txtJigyoKazei12C
        '
        Me.txtJigyoKazei12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei12C.Location = New System.Drawing.Point(462, 513)
        Me.txtJigyoKazei12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei12C.Name = "txtJigyoKazei12C"
        Me.txtJigyoKazei12C.ReadOnly = True
        Me.txtJigyoKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12C.TabIndex = 38
        Me.txtJigyoKazei12C.TabStop = False
        Me.txtJigyoKazei12C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12C.Value = Nothing
        '
        'BusinessTaxAmount12B
        '
        Me.BusinessTaxAmount12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount12B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.BusinessTaxAmount12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount12B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount12B.Location = New System.Drawing.Point(319, 513)
        Me.BusinessTaxAmount12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount12B.Name = "txtJigyoKazei12B"
        Me.BusinessTaxAmount12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount12B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount12B.TabIndex = 37
        Me.BusinessTaxAmount12B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount12B.Value = Nothing
        '
        'BusinessTaxAmount12A
        '
        Me.BusinessTaxAmount12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount12A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.BusinessTaxAmount12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount12A.Location = New System.Drawing.Point(176, 513)
        Me.BusinessTaxAmount12A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount12A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount12A.Name = "txtJigyoKazei12A"
        Me.BusinessTaxAmount12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount12A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount12A.TabIndex = 36
        Me.BusinessTaxAmount12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessTaxAmount12A.Value = Nothing
    End Sub

End Class
