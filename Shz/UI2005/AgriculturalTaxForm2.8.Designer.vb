Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.SpreadSheet
Imports GrapeCity.Win.Input.Internal
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI.Dto
Partial Public Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNogyoKazei27B
        '
        Me.txtNogyoKazei27B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei27B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei27C
        '
        Me.txtNogyoKazei27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei27C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtNogyoKazei27C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtNogyoKazei27C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        CType(Me.txtNogyoKazei27C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei27C.Location = New System.Drawing.Point(462, 879)
        Me.txtNogyoKazei27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27C.Name = "txtNogyoKazei27C"
        Me.txtNogyoKazei27C.ReadOnly = True
        CType(Me.txtNogyoKazei27C, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei27C.Size = New System.Drawing.Size(139, 24)
        CType(Me.txtNogyoKazei27C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27C.TabIndex = 118
        Me.txtNogyoKazei27C.TabStop = False
        Me.txtNogyoKazei27C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei27C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei27D
        '
        Me.txtNogyoKazei27D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei27D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei27D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei27D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27D.Location = New System.Drawing.Point(606, 879)
        Me.txtNogyoKazei27D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27D.Name = "txtNogyoKazei27D"
        CType(Me.txtNogyoKazei27D, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei27D.Size = New System.Drawing.Size(137, 24)
        CType(Me.txtNogyoKazei27D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27D.TabIndex = 119
        Me.txtNogyoKazei27D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei27D, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei27E
        '
        Me.txtNogyoKazei27E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei27E, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei27E, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei27E, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei27E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei27E.Location = New System.Drawing.Point(748, 879)
        Me.txtNogyoKazei27E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei27E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei27E.Name = "txtNogyoKazei27E"
        CType(Me.txtNogyoKazei27E, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei27E.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtNogyoKazei27E, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei27E.TabIndex = 120
        Me.txtNogyoKazei27E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei27E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei27E, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazeiName28
        '
        CType(Me.txtNogyoKazeiName28, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CType(Me.txtNogyoKazeiName28, GrapeCity.Win.Input.Edit).HighlightText = True
        Me.txtNogyoKazeiName28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName28.Location = New System.Drawing.Point(30, 919)
        Me.txtNogyoKazeiName28.MaxLength = 16
        Me.txtNogyoKazeiName28.Name = "txtNogyoKazeiName28"
        CType(Me.txtNogyoKazeiName28, GrapeCity.Win.Input.Edit).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazeiName28.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName28.TabIndex = 123
        Me.txtNogyoKazeiName28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtNogyoKazeiName28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Section28Label1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.Section28Label1.Appearance = Appearance1
        Me.Section28Label1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Section28Label1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section28Label1.Location = New System.Drawing.Point(152, 911)
        Me.Section28Label1.Name = "lblNogyoKazei28x1"
        Me.Section28Label1.Size = New System.Drawing.Size(21, 40)
        Me.Section28Label1.TabIndex = 1150
        Me.Section28Label1.Text = "28"
        '
        'Section28TransparentLabel2
        '
        Me.Section28TransparentLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.Section28TransparentLabel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Section28TransparentLabel2.IsEllipse = True
        Me.Section28TransparentLabel2.Location = New System.Drawing.Point(156, 925)
        Me.Section28TransparentLabel2.Name = "lblNogyoKazei28x2"
        Me.Section28TransparentLabel2.Size = New System.Drawing.Size(13, 13)
        Me.Section28TransparentLabel2.TabIndex = 1151
        Me.Section28TransparentLabel2.TabStop = False
        Me.Section28TransparentLabel2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtNogyoKazei28A
        '
        Me.txtNogyoKazei28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei28A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei28A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei28A, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28A.Location = New System.Drawing.Point(176, 919)
        Me.txtNogyoKazei28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28A.Name = "txtNogyoKazei28A"
        CType(Me.txtNogyoKazei28A, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei28A.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtNogyoKazei28A, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28A.TabIndex = 124
        Me.txtNogyoKazei28A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei28A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei28B
        '
        Me.txtNogyoKazei28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei28B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei28B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei28B, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28B.Location = New System.Drawing.Point(319, 919)
        Me.txtNogyoKazei28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28B.Name = "txtNogyoKazei28B"
        CType(Me.txtNogyoKazei28B, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei28B.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtNogyoKazei28B, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28B.TabIndex = 125
        Me.txtNogyoKazei28B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei28B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei28C
        '
        Me.txtNogyoKazei28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei28C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtNogyoKazei28C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtNogyoKazei28C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        CType(Me.txtNogyoKazei28C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei28C.Location = New System.Drawing.Point(462, 919)
        Me.txtNogyoKazei28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28C.Name = "txtNogyoKazei28C"
        Me.txtNogyoKazei28C.ReadOnly = True
        CType(Me.txtNogyoKazei28C, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei28C.Size = New System.Drawing.Size(139, 24)
        CType(Me.txtNogyoKazei28C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28C.TabIndex = 126
        Me.txtNogyoKazei28C.TabStop = False
        Me.txtNogyoKazei28C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei28C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei28D
        '
        Me.txtNogyoKazei28D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei28D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei28D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei28D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28D.Location = New System.Drawing.Point(606, 919)
        Me.txtNogyoKazei28D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28D.Name = "txtNogyoKazei28D"
        CType(Me.txtNogyoKazei28D, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei28D.Size = New System.Drawing.Size(137, 24)
        CType(Me.txtNogyoKazei28D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28D.TabIndex = 127
        Me.txtNogyoKazei28D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei28D, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei28E
        '
        Me.txtNogyoKazei28E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei28E, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei28E, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei28E, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei28E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei28E.Location = New System.Drawing.Point(748, 919)
        Me.txtNogyoKazei28E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei28E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei28E.Name = "txtNogyoKazei28E"
        CType(Me.txtNogyoKazei28E, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei28E.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtNogyoKazei28E, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei28E.TabIndex = 128
        Me.txtNogyoKazei28E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei28E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei28E, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazeiName29
        '
        CType(Me.txtNogyoKazeiName29, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazeiName29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CType(Me.txtNogyoKazeiName29, GrapeCity.Win.Input.Edit).HighlightText = True
        Me.txtNogyoKazeiName29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNogyoKazeiName29.Location = New System.Drawing.Point(30, 960)
        Me.txtNogyoKazeiName29.MaxLength = 16
        Me.txtNogyoKazeiName29.Name = "txtNogyoKazeiName29"
        CType(Me.txtNogyoKazeiName29, GrapeCity.Win.Input.Edit).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazeiName29.Size = New System.Drawing.Size(119, 24)
        Me.txtNogyoKazeiName29.TabIndex = 131
        Me.txtNogyoKazeiName29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtNogyoKazeiName29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Section29Label1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.Section29Label1.Appearance = Appearance2
        Me.Section29Label1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Section29Label1.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Section29Label1.Location = New System.Drawing.Point(152, 952)
        Me.Section29Label1.Name = "lblNogyoKazei29x1"
        Me.Section29Label1.Size = New System.Drawing.Size(21, 40)
        Me.Section29Label1.TabIndex = 1158
        Me.Section29Label1.Text = "29"
        '
        'Section29TransparentLabel2
        '
        Me.Section29TransparentLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.Section29TransparentLabel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Section29TransparentLabel2.IsEllipse = True
        Me.Section29TransparentLabel2.Location = New System.Drawing.Point(156, 966)
        Me.Section29TransparentLabel2.Name = "lblNogyoKazei29x2"
        Me.Section29TransparentLabel2.Size = New System.Drawing.Size(13, 13)
        Me.Section29TransparentLabel2.TabIndex = 1159
        Me.Section29TransparentLabel2.TabStop = False
        Me.Section29TransparentLabel2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtNogyoKazei29A
        '
        Me.txtNogyoKazei29A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei29A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei29A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei29A, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29A.Location = New System.Drawing.Point(176, 960)
        Me.txtNogyoKazei29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29A.Name = "txtNogyoKazei29A"
        CType(Me.txtNogyoKazei29A, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei29A.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtNogyoKazei29A, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29A.TabIndex = 132
        Me.txtNogyoKazei29A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei29A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei29B
        '
        Me.txtNogyoKazei29B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei29B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei29B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei29B, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29B.Location = New System.Drawing.Point(319, 960)
        Me.txtNogyoKazei29B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29B.Name = "txtNogyoKazei29B"
        CType(Me.txtNogyoKazei29B, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei29B.Size = New System.Drawing.Size(138, 24)
        CType(Me.txtNogyoKazei29B, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29B.TabIndex = 133
        Me.txtNogyoKazei29B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei29B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei29C
        '
        Me.txtNogyoKazei29C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei29C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei29C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtNogyoKazei29C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtNogyoKazei29C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        CType(Me.txtNogyoKazei29C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei29C.Location = New System.Drawing.Point(462, 960)
        Me.txtNogyoKazei29C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29C.Name = "txtNogyoKazei29C"
        Me.txtNogyoKazei29C.ReadOnly = True
        CType(Me.txtNogyoKazei29C, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei29C.Size = New System.Drawing.Size(139, 24)
        CType(Me.txtNogyoKazei29C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29C.TabIndex = 134
        Me.txtNogyoKazei29C.TabStop = False
        Me.txtNogyoKazei29C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei29C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei29D
        '
        Me.txtNogyoKazei29D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei29D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei29D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei29D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29D.Location = New System.Drawing.Point(606, 960)
        Me.txtNogyoKazei29D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29D.Name = "txtNogyoKazei29D"
        CType(Me.txtNogyoKazei29D, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Explorer, GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Back})
        Me.txtNogyoKazei29D.Size = New System.Drawing.Size(137, 24)
        CType(Me.txtNogyoKazei29D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29D.TabIndex = 135
        Me.txtNogyoKazei29D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei29D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtNogyoKazei29D, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtNogyoKazei29E
        '
        Me.txtNogyoKazei29E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNogyoKazei29E, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        CType(Me.txtNogyoKazei29E, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtNogyoKazei29E, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei29E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei29E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei29E.Location = New System.Drawing.Point(748, 960)
        Me.txtNogyoKazei29E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei29E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei29E.Name = "txtNogyoKazei29E"

    End Sub
End Class
