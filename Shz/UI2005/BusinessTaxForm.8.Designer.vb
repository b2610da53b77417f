Partial Public Class frmShzVR060KazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazeiName28
        '
        Dim Shortcut_Enter_35 As String() = {"Enter", "Shift+Enter"}
        Dim KeyAction_Enter_35() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Me.txtJigyoKazeiName28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_35, KeyAction_Enter_35)
        Me.txtJigyoKazeiName28.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName28.TabIndex = 121
        Me.txtJigyoKazeiName28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei27E
        '
        Me.txtJigyoKazei27E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei27E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27E.Location = New System.Drawing.Point(748, 1128)
        Me.txtJigyoKazei27E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27E.Name = "txtJigyoKazei27E"
        Dim KeyAction_N10_22() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_22() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_22 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_22() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_22(0), KeyAction_N10_22(1), KeyAction_N10_22(2), KeyAction_N10_22(3), KeyAction_Enter_N10_22(0), KeyAction_Enter_N10_22(1)}
        Me.txtJigyoKazei27E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_22, KeyActions_N10_22)
        Me.txtJigyoKazei27E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27E.TabIndex = 118
        Me.txtJigyoKazei27E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei27E.Value = Nothing
        '
        'txtJigyoKazei27D
        '
        Me.txtJigyoKazei27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei27D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27D.Location = New System.Drawing.Point(606, 1128)
        Me.txtJigyoKazei27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27D.Name = "txtJigyoKazei27D"
        Dim KeyAction_N10_18() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_18() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_18 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_18() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_18(0), KeyAction_N10_18(1), KeyAction_N10_18(2), KeyAction_N10_18(3), KeyAction_Enter_N10_18(0), KeyAction_Enter_N10_18(1)}
        Me.txtJigyoKazei27D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_18, KeyActions_N10_18)
        Me.txtJigyoKazei27D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei27D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27D.TabIndex = 117
        Me.txtJigyoKazei27D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei27D.Value = Nothing
        '
        'txtJigyoKazei27C
        '
        Me.txtJigyoKazei27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei27C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei27C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei27C.Location = New System.Drawing.Point(462, 1128)
        Me.txtJigyoKazei27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27C.Name = "txtJigyoKazei27C"
        Me.txtJigyoKazei27C.ReadOnly = True
        Dim KeyAction_N10_21() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_21() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_21 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_21() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_21(0), KeyAction_N10_21(1), KeyAction_N10_21(2), KeyAction_N10_21(3), KeyAction_Enter_N10_21(0), KeyAction_Enter_N10_21(1)}
        Me.txtJigyoKazei27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_21, KeyActions_N10_21)
        Me.txtJigyoKazei27C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27C.TabIndex = 116
        Me.txtJigyoKazei27C.TabStop = False
        Me.txtJigyoKazei27C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei27C.Value = Nothing
        '
        'txtJigyoKazei27B
        '
        Me.txtJigyoKazei27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27B.Location = New System.Drawing.Point(319, 1128)
        Me.txtJigyoKazei27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27B.Name = "txtJigyoKazei27B"
        Dim KeyAction_N10_20() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_20() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_20 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_20() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_20(0), KeyAction_N10_20(1), KeyAction_N10_20(2), KeyAction_N10_20(3), KeyAction_Enter_N10_20(0), KeyAction_Enter_N10_20(1)}
        Me.txtJigyoKazei27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_20, KeyActions_N10_20)
        Me.txtJigyoKazei27B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27B.TabIndex = 115
        Me.txtJigyoKazei27B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei27B.Value = Nothing
        '
        'txtJigyoKazei27A
        '
        Me.txtJigyoKazei27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27A.Location = New System.Drawing.Point(176, 1128)
        Me.txtJigyoKazei27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27A.Name = "txtJigyoKazei27A"
        Dim KeyAction_N10_17() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_17() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_17 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_17() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_17(0), KeyAction_N10_17(1), KeyAction_N10_17(2), KeyAction_N10_17(3), KeyAction_Enter_N10_17(0), KeyAction_Enter_N10_17(1)}
        Me.txtJigyoKazei27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_17, KeyActions_N10_17)
        Me.txtJigyoKazei27A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27A.TabIndex = 114
        Me.txtJigyoKazei27A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei27A.Value = Nothing
        '
        'lblJigyoKazei27x2
        '
        Me.lblJigyoKazei27x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei27x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei27x2.IsEllipse = True
        Me.lblJigyoKazei27x2.Location = New System.Drawing.Point(156, 1134)
        Me.lblJigyoKazei27x2.Name = "lblJigyoKazei27x2"
        Me.lblJigyoKazei27x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei27x2.TabIndex = 1143
        Me.lblJigyoKazei27x2.TabStop = False
        Me.lblJigyoKazei27x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei27x1
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei27x1.Appearance = appearance54
        Me.lblJigyoKazei27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei27x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei27x1.Location = New System.Drawing.Point(152, 1120)
        Me.lblJigyoKazei27x1.Name = "lblJigyoKazei27x1"
        Me.lblJigyoKazei27x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei27x1.TabIndex = 1142
        Me.lblJigyoKazei27x1.Text = "27"
        '
        'txtJigyoKazeiName27
        '
        Me.txtJigyoKazeiName27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName27.HighlightText = True
        Me.txtJigyoKazeiName27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName27.Location = New System.Drawing.Point(30, 1128)
        Me.txtJigyoKazeiName27.MaxLength = 16
        Me.txtJigyoKazeiName27.Name = "txtJigyoKazeiName27"
        Dim Shortcut_Enter_36 As String() = {"Enter", "Shift+Enter"}
        Dim KeyAction_Enter_36() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Me.txtJigyoKazeiName27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_36, KeyAction_Enter_36)
        Me.txtJigyoKazeiName27.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName27.TabIndex = 113
        Me.txtJigyoKazeiName27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei26E
        '
        Me.txtJigyoKazei26E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei26E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26E.Location = New System.Drawing.Point(748, 1087)
        Me.txtJigyoKazei26E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26E.Name = "txtJigyoKazei26E"
        Dim KeyAction_N10_16() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_16() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_16 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_16() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_16(0), KeyAction_N10_16(1), KeyAction_N10_16(2), KeyAction_N10_16(3), KeyAction_Enter_N10_16(0), KeyAction_Enter_N10_16(1)}
        Me.txtJigyoKazei26E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_16, KeyActions_N10_16)
        Me.txtJigyoKazei26E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei26E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26E.TabIndex = 110
        Me.txtJigyoKazei26E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei26E.Value = Nothing
        '
        'txtJigyoKazei26D
        '
        Me.txtJigyoKazei26D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei26D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26D.Location = New System.Drawing.Point(606, 1087)
        Me.txtJigyoKazei26D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26D.Name = "txtJigyoKazei26D"
        Dim KeyAction_N10_14() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_14() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_14 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_14() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_14(0), KeyAction_N10_14(1), KeyAction_N10_14(2), KeyAction_N10_14(3), KeyAction_Enter_N10_14(0), KeyAction_Enter_N10_14(1)}
        Me.txtJigyoKazei26D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_14, KeyActions_N10_14)
        Me.txtJigyoKazei26D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei26D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26D.TabIndex = 109
        Me.txtJigyoKazei26D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei26D.Value = Nothing
        '
        'txtJigyoKazei26C
        '
        Me.txtJigyoKazei26C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei26C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei26C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei26C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei26C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei26C.Location = New System.Drawing.Point(462, 1087)
        Me.txtJigyoKazei26C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26C.Name = "txtJigyoKazei26C"
        Me.txtJigyoKazei26C.ReadOnly = True
        Dim KeyAction_N10_15() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_15() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_15 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_15() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_15(0), KeyAction_N10_15(1), KeyAction_N10_15(2), KeyAction_N10_15(3), KeyAction_Enter_N10_15(0), KeyAction_Enter_N10_15(1)}
        Me.txtJigyoKazei26C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_15, KeyActions_N10_15)
        Me.txtJigyoKazei26C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei26C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26C.TabIndex = 108
        Me.txtJigyoKazei26C.TabStop = False
        Me.txtJigyoKazei26C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei26C.Value = Nothing
        '
        'txtJigyoKazei26B
        '
        Me.txtJigyoKazei26B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei26B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26B.Location = New System.Drawing.Point(319, 1087)
        Me.txtJigyoKazei26B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26B.Name = "txtJigyoKazei26B"
        Dim KeyAction_N10_13() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_13() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_13 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_13() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_13(0), KeyAction_N10_13(1), KeyAction_N10_13(2), KeyAction_N10_13(3), KeyAction_Enter_N10_13(0), KeyAction_Enter_N10_13(1)}
        Me.txtJigyoKazei26B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_13, KeyActions_N10_13)
        Me.txtJigyoKazei26B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei26B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26B.TabIndex = 107
        Me.txtJigyoKazei26B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei26B.Value = Nothing
        '
        'txtJigyoKazei26A
        '
        Me.txtJigyoKazei26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26A.Location = New System.Drawing.Point(176, 1087)
        Me.txtJigyoKazei26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26A.Name = "txtJigyoKazei26A"
        Dim KeyAction_N10_12() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_12() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_12 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_12() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_12(0), KeyAction_N10_12(1), KeyAction_N10_12(2), KeyAction_N10_12(3), KeyAction_Enter_N10_12(0), KeyAction_Enter_N10_12(1)}
        Me.txtJigyoKazei26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_12, KeyActions_N10_12)
        Me.txtJigyoKazei26A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26A.TabIndex = 106
        Me.txtJigyoKazei26A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei26A.Value = Nothing
        '
        'lblJigyoKazei26x2
        '
        Me.lblJigyoKazei26x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei26x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei26x2.IsEllipse = True
        Me.lblJigyoKazei26x2.Location = New System.Drawing.Point(156, 1093)
        Me.lblJigyoKazei26x2.Name = "lblJigyoKazei26x2"
        Me.lblJigyoKazei26x2.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei26x2.TabIndex = 1135
        Me.lblJigyoKazei26x2.TabStop = False
        Me.lblJigyoKazei26x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei26x1
        '
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei26x1.Appearance = appearance55
        Me.lblJigyoKazei26x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei26x1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei26x1.Location = New System.Drawing.Point(152, 1079)
        Me.lblJigyoKazei26x1.Name = "lblJigyoKazei26x1"
        Me.lblJigyoKazei26x1.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei26x1.TabIndex = 1134
        Me.lblJigyoKazei26x1.Text = "26"
        '
        'txtJigyoKazeiName26
        '
        Me.txtJigyoKazeiName26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName26.HighlightText = True
        Me.txtJigyoKazeiName26.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName26.Location = New System.Drawing.Point(30, 1087)
        Me.txtJigyoKazeiName26.MaxLength = 16
        Me.txtJigyoKazeiName26.Name = "txtJigyoKazeiName26"
        Dim Shortcut_Enter_37 As String() = {"Enter", "Shift+Enter"}
        Dim KeyAction_Enter_37() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Me.txtJigyoKazeiName26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_37, KeyAction_Enter_37)
        Me.txtJigyoKazeiName26.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName26.TabIndex = 105
        Me.txtJigyoKazeiName26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJigyoKazeiName26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoKazei25E
        '
        Me.txtJigyoKazei25E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei25E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei25E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25E.Location = New System.Drawing.Point(748, 1046)
        Me.txtJigyoKazei25E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25E.Name = "txtJigyoKazei25E"
        Dim KeyAction_N10_11() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_11() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_11 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_11() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_11(0), KeyAction_N10_11(1), KeyAction_N10_11(2), KeyAction_N10_11(3), KeyAction_Enter_N10_11(0), KeyAction_Enter_N10_11(1)}
        Me.txtJigyoKazei25E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_11, KeyActions_N10_11)
        Me.txtJigyoKazei25E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei25E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25E.TabIndex = 102
        Me.txtJigyoKazei25E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei25E.Value = Nothing
        '
        'txtJigyoKazei25D
        '
        Me.txtJigyoKazei25D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei25D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei25D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25D.Location = New System.Drawing.Point(606, 1046)
        Me.txtJigyoKazei25D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25D.Name = "txtJigyoKazei25D"
        Dim KeyAction_N10_9() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing}
        Dim KeyAction_Enter_N10_9() As GrapeCity.Win.Input.KeyActions = {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab}
        Dim Shortcut_Enter_N10_9 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActions_N10_9() As GrapeCity.Win.Input.KeyActions = {KeyAction_N10_9(0), KeyAction_N10_9(1), KeyAction_N10_9(2), KeyAction_N10_9(3), KeyAction_Enter_N10_9(0), KeyAction_Enter_N10_9(1)}
        Me.txtJigyoKazei25D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(Shortcut_Enter_N10_9, KeyActions_N10_9)
        Me.txtJigyoKazei25D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei25D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25D.TabIndex = 101
        Me.txtJigyoKazei25D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei25D.Value = Nothing
        '
        'txtJigyoKazei25C
        '
        Me.txtJigyoKazei25C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei25C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyoKazei25C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei25C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei25C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei25C.Location = New System.Drawing.Point(462, 1046)
        Me.txtJigyoKazei25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25C.Name = "txtJigyoKazei25C"
    End Sub

End Class
