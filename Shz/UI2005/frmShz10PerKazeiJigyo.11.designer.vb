Partial Public Class frmShz10PerKazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblJigyoKazei15x2
        '
        Me.lblJigyoKazei15x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei15x2.TabIndex = 1041
        Me.lblJigyoKazei15x2.Text = "⑮"
        '
        'lblJigyoKazei15x1
        '
        With Appearance136
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
            .TextVAlignAsString = "Middle"
        End With
        Me.lblJigyoKazei15x1.Appearance = Appearance136
        Me.lblJigyoKazei15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei15x1.JustifyFull = True
        Me.lblJigyoKazei15x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei15x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei15x1.Location = New System.Drawing.Point(28, 668)
        Me.lblJigyoKazei15x1.Name = "lblJigyoKazei15x1"
        Me.lblJigyoKazei15x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei15x1.TabIndex = 1040
        Me.lblJigyoKazei15x1.Text = "損害保険料"
        '
        'txtJigyoKazei14E
        '
        Me.txtJigyoKazei14E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14E.Location = New System.Drawing.Point(748, 635)
        Me.txtJigyoKazei14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14E.Name = "txtJigyoKazei14E"
        Me.txtJigyoKazei14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei14E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14E.TabIndex = 56
        Me.txtJigyoKazei14E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei14E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei14E.Value = Nothing
        '
        'txtJigyoKazei14D
        '
        Me.txtJigyoKazei14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14D.Location = New System.Drawing.Point(606, 635)
        Me.txtJigyoKazei14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14D.Name = "txtJigyoKazei14D"
        Me.txtJigyoKazei14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei14D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14D.TabIndex = 55
        Me.txtJigyoKazei14D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei14D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei14D.Value = Nothing
        '
        'txtJigyoKazei14C
        '
        Me.txtJigyoKazei14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei14C.Location = New System.Drawing.Point(462, 635)
        Me.txtJigyoKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14C.Name = "txtJigyoKazei14C"
        Me.txtJigyoKazei14C.ReadOnly = True
        Me.txtJigyoKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei14C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14C.TabIndex = 54
        Me.txtJigyoKazei14C.TabStop = False
        Me.txtJigyoKazei14C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei14C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei14C.Value = Nothing
        '
        'txtJigyoKazei14B
        '
        Me.txtJigyoKazei14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14B.Location = New System.Drawing.Point(319, 635)
        Me.txtJigyoKazei14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14B.Name = "txtJigyoKazei14B"
        Me.txtJigyoKazei14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei14B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14B.TabIndex = 53
        Me.txtJigyoKazei14B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei14B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei14B.Value = Nothing
        '
        'txtJigyoKazei14A
        '
        Me.txtJigyoKazei14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei14A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei14A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei14A.Location = New System.Drawing.Point(176, 635)
        Me.txtJigyoKazei14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei14A.Name = "txtJigyoKazei14A"
        Me.txtJigyoKazei14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei14A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei14A.TabIndex = 52
        Me.txtJigyoKazei14A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei14A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei14A.Value = Nothing
        '
        'lblJigyoKazei14x2
        '
        With Appearance137
            .TextHAlignAsString = "Center"
            .TextVAlignAsString = "Middle"
        End With
        Me.lblJigyoKazei14x2.Appearance = Appearance137
        Me.lblJigyoKazei14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei14x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei14x2.Location = New System.Drawing.Point(152, 627)
        Me.lblJigyoKazei14x2.Name = "lblJigyoKazei14x2"
        Me.lblJigyoKazei14x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei14x2.TabIndex = 1034
        Me.lblJigyoKazei14x2.Text = "⑭"
        '
        'lblJigyoKazei14x1
        '
        With Appearance138
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
            .TextVAlignAsString = "Middle"
        End With
        Me.lblJigyoKazei14x1.Appearance = Appearance138
        Me.lblJigyoKazei14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei14x1.JustifyFull = True
        Me.lblJigyoKazei14x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei14x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei14x1.Location = New System.Drawing.Point(28, 627)
        Me.lblJigyoKazei14x1.Name = "lblJigyoKazei14x1"
        Me.lblJigyoKazei14x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei14x1.TabIndex = 1033
        Me.lblJigyoKazei14x1.Text = "接待交際費"
        '
        'txtJigyoKazei13E
        '
        Me.txtJigyoKazei13E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei13E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13E.Location = New System.Drawing.Point(748, 594)
        Me.txtJigyoKazei13E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13E.Name = "txtJigyoKazei13E"
        Me.txtJigyoKazei13E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei13E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13E.TabIndex = 50
        Me.txtJigyoKazei13E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei13E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei13E.Value = Nothing
        '
        'txtJigyoKazei13D
        '
        Me.txtJigyoKazei13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13D.Location = New System.Drawing.Point(606, 594)
        Me.txtJigyoKazei13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13D.Name = "txtJigyoKazei13D"
        Me.txtJigyoKazei13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13D.TabIndex = 49
        Me.txtJigyoKazei13D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei13D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei13D.Value = Nothing
        '
        'txtJigyoKazei13C
        '
        Me.txtJigyoKazei13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei13C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei13C.Location = New System.Drawing.Point(462, 594)
        Me.txtJigyoKazei13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13C.Name = "txtJigyoKazei13C"
        Me.txtJigyoKazei13C.ReadOnly = True
        Me.txtJigyoKazei13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13C.TabIndex = 48
        Me.txtJigyoKazei13C.TabStop = False
        Me.txtJigyoKazei13C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei13C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei13C.Value = Nothing
        '
        'txtJigyoKazei13B
        '
        Me.txtJigyoKazei13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13B.Location = New System.Drawing.Point(319, 594)
        Me.txtJigyoKazei13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13B.Name = "txtJigyoKazei13B"
        Me.txtJigyoKazei13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13B.TabIndex = 47
        Me.txtJigyoKazei13B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei13B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei13B.Value = Nothing
        '
        'txtJigyoKazei13A
        '
        Me.txtJigyoKazei13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei13A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei13A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei13A.Location = New System.Drawing.Point(176, 594)
        Me.txtJigyoKazei13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei13A.Name = "txtJigyoKazei13A"
        Me.txtJigyoKazei13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei13A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei13A.TabIndex = 46
        Me.txtJigyoKazei13A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei13A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei13A.Value = Nothing
        '
        'lblJigyoKazei13x2
        '
        With Appearance139
            .TextHAlignAsString = "Center"
            .TextVAlignAsString = "Middle"
        End With
        Me.lblJigyoKazei13x2.Appearance = Appearance139
        Me.lblJigyoKazei13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei13x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei13x2.Location = New System.Drawing.Point(152, 586)
        Me.lblJigyoKazei13x2.Name = "lblJigyoKazei13x2"
        Me.lblJigyoKazei13x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei13x2.TabIndex = 1027
        Me.lblJigyoKazei13x2.Text = "⑬"
        '
        'lblJigyoKazei13x1
        '
        With Appearance140
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
            .TextVAlignAsString = "Middle"
        End With
        Me.lblJigyoKazei13x1.Appearance = Appearance140
        Me.lblJigyoKazei13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei13x1.JustifyFull = True
        Me.lblJigyoKazei13x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei13x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei13x1.Location = New System.Drawing.Point(28, 586)
        Me.lblJigyoKazei13x1.Name = "lblJigyoKazei13x1"
        Me.lblJigyoKazei13x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei13x1.TabIndex = 1026
        Me.lblJigyoKazei13x1.Text = "広告宣伝費"
        '
        'txtJigyoKazei12E
        '
        Me.txtJigyoKazei12E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei12E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12E.Location = New System.Drawing.Point(748, 553)
        Me.txtJigyoKazei12E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei12E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei12E.Name = "txtJigyoKazei12E"
        Me.txtJigyoKazei12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12E.TabIndex = 44
        Me.txtJigyoKazei12E.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei12E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei12E.Value = Nothing
        '
        'txtJigyoKazei12D
        '
        Me.txtJigyoKazei12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12D.Location = New System.Drawing.Point(606, 553)
        Me.txtJigyoKazei12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei12D.Name = "txtJigyoKazei12D"
        Me.txtJigyoKazei12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12D.TabIndex = 43
        Me.txtJigyoKazei12D.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei12D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei12D.Value = Nothing
        '
        'txtJigyoKazei12C
        '
        Me.txtJigyoKazei12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei12C.Location = New System.Drawing.Point(462, 553)
        Me.txtJigyoKazei12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei12C.Name = "txtJigyoKazei12C"
        Me.txtJigyoKazei12C.ReadOnly = True
        Me.txtJigyoKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12C.TabIndex = 42
        Me.txtJigyoKazei12C.TabStop = False
        Me.txtJigyoKazei12C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoKazei12C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoKazei12C.Value = Nothing
        '
        'txtJigyoKazei12B
        '
        Me.txtJigyoKazei12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    End Sub


End Class
