Imports Jalnorex.Ixvorio.Framework


Partial Class frmShz8PerKazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazei12E
        '
        Me.txtJigyoKazei12E.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei12E.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei12E.Name = "txtJigyoKazei12E"
        Me.txtJigyoKazei12E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12E.TabIndex = 38
        Me.txtJigyoKazei12E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12E.Value = Nothing
        '
        'txtJigyoKazei12D
        '
        Me.txtJigyoKazei12D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12D.Location = New System.Drawing.Point(605, 526)
        Me.txtJigyoKazei12D.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei12D.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei12D.Name = "txtJigyoKazei12D"
        Me.txtJigyoKazei12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12D.TabIndex = 37
        Me.txtJigyoKazei12D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12D.Value = Nothing
        '
        'txtJigyoKazei12C
        '
        Me.txtJigyoKazei12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei12C.Location = New System.Drawing.Point(462, 526)
        Me.txtJigyoKazei12C.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei12C.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei12C.Name = "txtJigyoKazei12C"
        Me.txtJigyoKazei12C.ReadOnly = True
        Me.txtJigyoKazei12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12C.TabIndex = 36
        Me.txtJigyoKazei12C.TabStop = False
        Me.txtJigyoKazei12C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12C.Value = Nothing
        '
        'txtJigyoKazei12B
        '
        Me.txtJigyoKazei12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12B.Location = New System.Drawing.Point(319, 526)
        Me.txtJigyoKazei12B.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei12B.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei12B.Name = "txtJigyoKazei12B"
        Me.txtJigyoKazei12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12B.TabIndex = 35
        Me.txtJigyoKazei12B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12B.Value = Nothing
        '
        'txtJigyoKazei12A
        '
        Me.txtJigyoKazei12A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei12A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei12A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei12A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei12A.Location = New System.Drawing.Point(176, 526)
        Me.txtJigyoKazei12A.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei12A.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei12A.Name = "txtJigyoKazei12A"
        Me.txtJigyoKazei12A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei12A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei12A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei12A.TabIndex = 34
        Me.txtJigyoKazei12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei12A.Value = Nothing
        '
        'lblJigyoKazei12x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei12x2.Appearance = Appearance1
        Me.lblJigyoKazei12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei12x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei12x2.Location = New System.Drawing.Point(152, 518)
        Me.lblJigyoKazei12x2.Name = "lblJigyoKazei12x2"
        Me.lblJigyoKazei12x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei12x2.TabIndex = 1020
        Me.lblJigyoKazei12x2.Text = "⑫"
        '
        'lblJigyoKazei12x1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei12x1.Appearance = Appearance2
        Me.lblJigyoKazei12x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei12x1.JustifyFull = True
        Me.lblJigyoKazei12x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei12x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei12x1.Location = New System.Drawing.Point(28, 518)
        Me.lblJigyoKazei12x1.Name = "lblJigyoKazei12x1"
        Me.lblJigyoKazei12x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei12x1.TabIndex = 1019
        Me.lblJigyoKazei12x1.Text = "通信費"
        '
        'txtJigyoKazei11E
        '
        Me.txtJigyoKazei11E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei11E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei11E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei11E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11E.Location = New System.Drawing.Point(748, 485)
        Me.txtJigyoKazei11E.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei11E.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei11E.Name = "txtJigyoKazei11E"
        Me.txtJigyoKazei11E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei11E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei11E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11E.TabIndex = 33
        Me.txtJigyoKazei11E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei11E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei11E.Value = Nothing
        '
        'txtJigyoKazei11D
        '
        Me.txtJigyoKazei11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei11D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei11D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11D.Location = New System.Drawing.Point(605, 485)
        Me.txtJigyoKazei11D.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei11D.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei11D.Name = "txtJigyoKazei11D"
        Me.txtJigyoKazei11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei11D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11D.TabIndex = 32
        Me.txtJigyoKazei11D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei11D.Value = Nothing
        '
        'txtJigyoKazei11C
        '
        Me.txtJigyoKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei11C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei11C.Location = New System.Drawing.Point(462, 485)
        Me.txtJigyoKazei11C.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei11C.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei11C.Name = "txtJigyoKazei11C"
        Me.txtJigyoKazei11C.ReadOnly = True
        Me.txtJigyoKazei11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei11C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11C.TabIndex = 31
        Me.txtJigyoKazei11C.TabStop = False
        Me.txtJigyoKazei11C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei11C.Value = Nothing
        '
        'txtJigyoKazei11B
        '
        Me.txtJigyoKazei11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei11B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei11B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11B.Location = New System.Drawing.Point(319, 485)
        Me.txtJigyoKazei11B.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei11B.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei11B.Name = "txtJigyoKazei11B"
        Me.txtJigyoKazei11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei11B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11B.TabIndex = 30
        Me.txtJigyoKazei11B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei11B.Value = Nothing
        '
        'txtJigyoKazei11A
        '
        Me.txtJigyoKazei11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei11A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei11A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei11A.Location = New System.Drawing.Point(176, 485)
        Me.txtJigyoKazei11A.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei11A.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei11A.Name = "txtJigyoKazei11A"
        Me.txtJigyoKazei11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei11A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11A.TabIndex = 29
        Me.txtJigyoKazei11A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei11A.Value = Nothing
        '
        'lblJigyoKazei11x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei11x2.Appearance = Appearance3
        Me.lblJigyoKazei11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei11x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei11x2.Location = New System.Drawing.Point(152, 477)
        Me.lblJigyoKazei11x2.Name = "lblJigyoKazei11x2"
        Me.lblJigyoKazei11x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei11x2.TabIndex = 1013
        Me.lblJigyoKazei11x2.Text = "⑪"
        '
        'lblJigyoKazei11x1
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei11x1.Appearance = Appearance4
        Me.lblJigyoKazei11x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei11x1.JustifyFull = True
        Me.lblJigyoKazei11x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei11x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei11x1.Location = New System.Drawing.Point(28, 477)
        Me.lblJigyoKazei11x1.Name = "lblJigyoKazei11x1"
        Me.lblJigyoKazei11x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei11x1.TabIndex = 1012
        Me.lblJigyoKazei11x1.Text = "旅費交通費"
        '
        'txtJigyoKazei10E
        '
        Me.txtJigyoKazei10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei10E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei10E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei10E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei10E.Location = New System.Drawing.Point(748, 444)
        Me.txtJigyoKazei10E.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei10E.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei10E.Name = "txtJigyoKazei10E"
        Me.txtJigyoKazei10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei10E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei10E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10E.TabIndex = 28
        Me.txtJigyoKazei10E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei10E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei10E.Value = Nothing
        '
        'txtJigyoKazei10D
        '
        Me.txtJigyoKazei10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei10D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei10D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei10D.Location = New System.Drawing.Point(605, 444)
        Me.txtJigyoKazei10D.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei10D.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei10D.Name = "txtJigyoKazei10D"
        Me.txtJigyoKazei10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei10D.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10D.TabIndex = 27
        Me.txtJigyoKazei10D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei10D.Value = Nothing
        '
        'txtJigyoKazei10C
        '
        Me.txtJigyoKazei10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei10C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei10C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei10C.Location = New System.Drawing.Point(462, 444)
        Me.txtJigyoKazei10C.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei10C.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei10C.Name = "txtJigyoKazei10C"
        Me.txtJigyoKazei10C.ReadOnly = True
        Me.txtJigyoKazei10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei10C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10C.TabIndex = 26
        Me.txtJigyoKazei10C.TabStop = False
        Me.txtJigyoKazei10C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei10C.Value = Nothing
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine54.Location = New System.Drawing.Point(317, 436)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine54.TabIndex = 1008
        Me.JalnorexLine54.TabStop = False
        '
        'txtJigyoKazei10A
        '
        Me.txtJigyoKazei10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei10A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJigyoKazei10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei10A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei10A.Location = New System.Drawing.Point(176, 444)
        Me.txtJigyoKazei10A.MaxValue = CType(New Decimal(New Integer() {276447231, 23283, 0, 0}), Decimal)
        Me.txtJigyoKazei10A.MinValue = CType(New Decimal(New Integer() {276447231, 23283, 0, -2147483648}), Decimal)
        Me.txtJigyoKazei10A.Name = "txtJigyoKazei10A"

    End Sub

End Class
