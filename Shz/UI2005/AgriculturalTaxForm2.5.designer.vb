Partial Public Class frmShzVR060KazeiNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNogyoKazei14A
        '
        Me.txtNogyoKazei14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei14A.Name = "txtNogyoKazei14A"
        Me.txtNogyoKazei14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei14A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14A.TabIndex = 65
        Me.txtNogyoKazei14A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei14A.Value = Nothing
        '
        'txtNogyoKazei14C
        '
        Me.txtNogyoKazei14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei14C.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei14C.Location = New System.Drawing.Point(462, 345)
        Me.txtNogyoKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei14C.Name = "txtNogyoKazei14C"
        Me.txtNogyoKazei14C.ReadOnly = True
        Me.txtNogyoKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei14C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei14C.TabIndex = 66
        Me.txtNogyoKazei14C.TabStop = False
        Me.txtNogyoKazei14C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei14C.Value = Nothing
        '
        'lblNogyoKazei15x1
        '
        appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance1.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei15x1.Appearance = appearance1
        Me.lblNogyoKazei15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei15x1.JustifyFull = True
        Me.lblNogyoKazei15x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei15x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei15x1.Location = New System.Drawing.Point(28, 378)
        Me.lblNogyoKazei15x1.Name = "lblNogyoKazei15x1"
        Me.lblNogyoKazei15x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei15x1.TabIndex = 1040
        Me.lblNogyoKazei15x1.Text = "諸材料費"
        '
        'lblNogyoKazei15x2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei15x2.Appearance = appearance2
        Me.lblNogyoKazei15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei15x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei15x2.Location = New System.Drawing.Point(152, 378)
        Me.lblNogyoKazei15x2.Name = "lblNogyoKazei15x2"
        Me.lblNogyoKazei15x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei15x2.TabIndex = 1041
        Me.lblNogyoKazei15x2.Text = "⑮"
        '
        'txtNogyoKazei15A
        '
        Me.txtNogyoKazei15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15A.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei15A.Location = New System.Drawing.Point(176, 386)
        Me.txtNogyoKazei15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15A.Name = "txtNogyoKazei15A"
        Me.txtNogyoKazei15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei15A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15A.TabIndex = 69
        Me.txtNogyoKazei15A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei15A.Value = Nothing
        '
        'txtNogyoKazei15C
        '
        Me.txtNogyoKazei15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei15C.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei15C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei15C.Location = New System.Drawing.Point(462, 386)
        Me.txtNogyoKazei15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei15C.Name = "txtNogyoKazei15C"
        Me.txtNogyoKazei15C.ReadOnly = True
        Me.txtNogyoKazei15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei15C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei15C.TabIndex = 70
        Me.txtNogyoKazei15C.TabStop = False
        Me.txtNogyoKazei15C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei15C.Value = Nothing
        '
        'lblNogyoKazei16x1
        '
        appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance3.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei16x1.Appearance = appearance3
        Me.lblNogyoKazei16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei16x1.JustifyFull = True
        Me.lblNogyoKazei16x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei16x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei16x1.Location = New System.Drawing.Point(28, 419)
        Me.lblNogyoKazei16x1.Name = "lblNogyoKazei16x1"
        Me.lblNogyoKazei16x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei16x1.TabIndex = 1047
        Me.lblNogyoKazei16x1.Text = "修繕費"
        '
        'lblNogyoKazei16x2
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei16x2.Appearance = appearance4
        Me.lblNogyoKazei16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei16x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei16x2.Location = New System.Drawing.Point(152, 419)
        Me.lblNogyoKazei16x2.Name = "lblNogyoKazei16x2"
        Me.lblNogyoKazei16x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei16x2.TabIndex = 1048
        Me.lblNogyoKazei16x2.Text = "⑯"
        '
        'txtNogyoKazei16A
        '
        Me.txtNogyoKazei16A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16A.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei16A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei16A.Location = New System.Drawing.Point(176, 427)
        Me.txtNogyoKazei16A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16A.Name = "txtNogyoKazei16A"
        Me.txtNogyoKazei16A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei16A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei16A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16A.TabIndex = 73
        Me.txtNogyoKazei16A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei16A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei16A.Value = Nothing
        '
        'txtNogyoKazei16C
        '
        Me.txtNogyoKazei16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei16C.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei16C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei16C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei16C.Location = New System.Drawing.Point(462, 427)
        Me.txtNogyoKazei16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei16C.Name = "txtNogyoKazei16C"
        Me.txtNogyoKazei16C.ReadOnly = True
        Me.txtNogyoKazei16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei16C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei16C.TabIndex = 74
        Me.txtNogyoKazei16C.TabStop = False
        Me.txtNogyoKazei16C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei16C.Value = Nothing
        '
        'lblNogyoKazei17x1
        '
        appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei17x1.Appearance = appearance5
        Me.lblNogyoKazei17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei17x1.JustifyFull = True
        Me.lblNogyoKazei17x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei17x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei17x1.Location = New System.Drawing.Point(28, 460)
        Me.lblNogyoKazei17x1.Name = "lblNogyoKazei17x1"
        Me.lblNogyoKazei17x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei17x1.TabIndex = 1054
        Me.lblNogyoKazei17x1.Text = "動力光熱費"
        '
        'lblNogyoKazei17x2
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei17x2.Appearance = appearance6
        Me.lblNogyoKazei17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei17x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei17x2.Location = New System.Drawing.Point(152, 460)
        Me.lblNogyoKazei17x2.Name = "lblNogyoKazei17x2"
        Me.lblNogyoKazei17x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei17x2.TabIndex = 1055
        Me.lblNogyoKazei17x2.Text = "⑰"
        '
        'txtNogyoKazei17A
        '
        Me.txtNogyoKazei17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17A.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei17A.Location = New System.Drawing.Point(176, 468)
        Me.txtNogyoKazei17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17A.Name = "txtNogyoKazei17A"
        Me.txtNogyoKazei17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei17A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17A.TabIndex = 77
        Me.txtNogyoKazei17A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei17A.Value = Nothing
        '
        'txtNogyoKazei17C
        '
        Me.txtNogyoKazei17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei17C.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei17C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei17C.Location = New System.Drawing.Point(462, 468)
        Me.txtNogyoKazei17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei17C.Name = "txtNogyoKazei17C"
        Me.txtNogyoKazei17C.ReadOnly = True
        Me.txtNogyoKazei17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei17C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei17C.TabIndex = 79
        Me.txtNogyoKazei17C.TabStop = False
        Me.txtNogyoKazei17C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei17C.Value = Nothing
        '
        'lblNogyoKazei18x1
        '
        appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance7.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei18x1.Appearance = appearance7
        Me.lblNogyoKazei18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei18x1.JustifyFull = True
        Me.lblNogyoKazei18x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei18x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei18x1.Location = New System.Drawing.Point(28, 501)
        Me.lblNogyoKazei18x1.Name = "lblNogyoKazei18x1"
        Me.lblNogyoKazei18x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei18x1.TabIndex = 1061
        Me.lblNogyoKazei18x1.Text = "作業用衣料費"
        '
        'lblNogyoKazei18x2
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei18x2.Appearance = appearance8
        Me.lblNogyoKazei18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei18x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei18x2.Location = New System.Drawing.Point(152, 501)
        Me.lblNogyoKazei18x2.Name = "lblNogyoKazei18x2"
        Me.lblNogyoKazei18x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei18x2.TabIndex = 1062
        Me.lblNogyoKazei18x2.Text = "⑱"
        '
        'txtNogyoKazei18A
        '
        Me.txtNogyoKazei18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18A.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei18A.Location = New System.Drawing.Point(176, 509)
        Me.txtNogyoKazei18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18A.Name = "txtNogyoKazei18A"
        Me.txtNogyoKazei18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei18A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18A.TabIndex = 82
        Me.txtNogyoKazei18A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei18A.Value = Nothing
        '
        'txtNogyoKazei18C
        '
        Me.txtNogyoKazei18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei18C.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei18C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei18C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei18C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei18C.Location = New System.Drawing.Point(462, 509)
        Me.txtNogyoKazei18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei18C.Name = "txtNogyoKazei18C"
        Me.txtNogyoKazei18C.ReadOnly = True
        Me.txtNogyoKazei18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei18C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei18C.TabIndex = 83
        Me.txtNogyoKazei18C.TabStop = False
        Me.txtNogyoKazei18C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei18C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei18C.Value = Nothing
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes._160123_fills
        Me.JalnorexLine60.Location = New System.Drawing.Point(317, 501)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine60.TabIndex = 1065
        Me.JalnorexLine60.TabStop = False
        '
        'lblNogyoKazei19x1
        '
        appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance9.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei19x1.Appearance = appearance9
        Me.lblNogyoKazei19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei19x1.JustifyFull = True
        Me.lblNogyoKazei19x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei19x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei19x1.Location = New System.Drawing.Point(28, 542)
        Me.lblNogyoKazei19x1.Name = "lblNogyoKazei19x1"
        Me.lblNogyoKazei19x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei19x1.TabIndex = 1068
        Me.lblNogyoKazei19x1.Text = "農業共済掛金"
        '
        'lblNogyoKazei19x2
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei19x2.Appearance = appearance10
        Me.lblNogyoKazei19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei19x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei19x2.Location = New System.Drawing.Point(152, 542)
        Me.lblNogyoKazei19x2.Name = "lblNogyoKazei19x2"
        Me.lblNogyoKazei19x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei19x2.TabIndex = 1069
        Me.lblNogyoKazei19x2.Text = "⑲"
        '
        'txtNogyoKazei19A
        '
        Me.txtNogyoKazei19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei19A.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei19A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei19A.Location = New System.Drawing.Point(176, 550)
        Me.txtNogyoKazei19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei19A.Name = "txtNogyoKazei19A"
        Me.txtNogyoKazei19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ChildMoveNext, GrapeCity.Win.Input.KeyActions.ChildMovePrevious})
        Me.txtNogyoKazei19A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei19A.TabIndex = 86
        Me.txtNogyoKazei19A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei19A.Value = Nothing
        '
        'txtNogyoKazei19B
        '
        Me.txtNogyoKazei19B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei19B.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNothing
        Me.txtNogyoKazei19B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei19B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTopBottom, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei19B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei19B.Location = New System.Drawing.Point(319, 550)
    End Sub

End Class
