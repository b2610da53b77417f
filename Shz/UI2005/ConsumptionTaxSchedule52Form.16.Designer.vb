Partial Public Class frmShz6ShuFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_2Kingaku10B
        '
        Me.txtFhyo5_2Kingaku10B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10B.Location = New System.Drawing.Point(328, 214)
        Me.txtFhyo5_2Kingaku10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10B.Name = "txtFhyo5_2Kingaku10B"
        Me.txtFhyo5_2Kingaku10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10B.TabIndex = 45
        Me.txtFhyo5_2Kingaku10B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku10B.Value = Nothing
        '
        'txtFhyo5_2Kingaku10A
        '
        Me.txtFhyo5_2Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku10A.Location = New System.Drawing.Point(181, 214)
        Me.txtFhyo5_2Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku10A.Name = "txtFhyo5_2Kingaku10A"
        Me.txtFhyo5_2Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10A.TabIndex = 44
        Me.txtFhyo5_2Kingaku10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku10A.Value = Nothing
        '
        'txtFhyo5_2Kingaku9C
        '
        Me.txtFhyo5_2Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9C.Location = New System.Drawing.Point(475, 173)
        Me.txtFhyo5_2Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9C.Name = "txtFhyo5_2Kingaku9C"
        Me.txtFhyo5_2Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku9C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9C.TabIndex = 41
        Me.txtFhyo5_2Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku9C.Value = Nothing
        '
        'txtFhyo5_2Kingaku9B
        '
        Me.txtFhyo5_2Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9B.Location = New System.Drawing.Point(328, 173)
        Me.txtFhyo5_2Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9B.Name = "txtFhyo5_2Kingaku9B"
        Me.txtFhyo5_2Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku9B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9B.TabIndex = 40
        Me.txtFhyo5_2Kingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku9B.Value = Nothing
        '
        'txtFhyo5_2Kingaku9A
        '
        Me.txtFhyo5_2Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku9A.Location = New System.Drawing.Point(181, 173)
        Me.txtFhyo5_2Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9A.Name = "txtFhyo5_2Kingaku9A"
        Me.txtFhyo5_2Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku9A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9A.TabIndex = 39
        Me.txtFhyo5_2Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku9A.Value = Nothing
        '
        'txtFhyo5_2Kingaku11DWariai
        '
        Me.txtFhyo5_2Kingaku11DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku11DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11DWariai.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku11DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku11DWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku11DWariai.Location = New System.Drawing.Point(769, 255)
        Me.txtFhyo5_2Kingaku11DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku11DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11DWariai.Name = "txtFhyo5_2Kingaku11DWariai"
        Me.txtFhyo5_2Kingaku11DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku11DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku11DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku11DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11DWariai.TabIndex = 53
        Me.txtFhyo5_2Kingaku11DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku11DWariai.Value = Nothing
        '
        'txtFhyo5_2Kingaku10DWariai
        '
        Me.txtFhyo5_2Kingaku10DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku10DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10DWariai.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku10DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku10DWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku10DWariai.Location = New System.Drawing.Point(769, 214)
        Me.txtFhyo5_2Kingaku10DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku10DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10DWariai.Name = "txtFhyo5_2Kingaku10DWariai"
        Me.txtFhyo5_2Kingaku10DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku10DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku10DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10DWariai.TabIndex = 48
        Me.txtFhyo5_2Kingaku10DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku10DWariai.Value = Nothing
        '
        'txtFhyo5_2Kingaku9DWariai
        '
        Me.txtFhyo5_2Kingaku9DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku9DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9DWariai.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku9DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku9DWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku9DWariai.Location = New System.Drawing.Point(769, 173)
        Me.txtFhyo5_2Kingaku9DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku9DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9DWariai.Name = "txtFhyo5_2Kingaku9DWariai"
        Me.txtFhyo5_2Kingaku9DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku9DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku9DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku9DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9DWariai.TabIndex = 43
        Me.txtFhyo5_2Kingaku9DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku9DWariai.Value = Nothing
        '
        'txtFhyo5_2Kingaku8DWariai
        '
        Me.txtFhyo5_2Kingaku8DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku8DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8DWariai.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku8DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku8DWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku8DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku8DWariai.Location = New System.Drawing.Point(769, 132)
        Me.txtFhyo5_2Kingaku8DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku8DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8DWariai.Name = "txtFhyo5_2Kingaku8DWariai"
        Me.txtFhyo5_2Kingaku8DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku8DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku8DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku8DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8DWariai.TabIndex = 38
        Me.txtFhyo5_2Kingaku8DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku8DWariai.Value = Nothing
        '
        'lblInput3Sub1KbnD3
        '
        Me.lblInput3Sub1KbnD3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnD3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblInput3Sub1KbnD3.Location = New System.Drawing.Point(767, 44)
        Me.lblInput3Sub1KbnD3.Name = "lblInput3Sub1KbnD3"
        Me.lblInput3Sub1KbnD3.Size = New System.Drawing.Size(36, 20)
        Me.lblInput3Sub1KbnD3.TabIndex = 18
        Me.lblInput3Sub1KbnD3.Text = "売上"
        '
        'txtFhyo5_2Kingaku7DWariai
        '
        Me.txtFhyo5_2Kingaku7DWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku7DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7DWariai.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku7DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku7DWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku7DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku7DWariai.Location = New System.Drawing.Point(769, 91)
        Me.txtFhyo5_2Kingaku7DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku7DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7DWariai.Name = "txtFhyo5_2Kingaku7DWariai"
        Me.txtFhyo5_2Kingaku7DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku7DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku7DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku7DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7DWariai.TabIndex = 33
        Me.txtFhyo5_2Kingaku7DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku7DWariai.Value = Nothing
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(766, 43)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 287)
        Me.JalnorexLine40.TabIndex = 108
        Me.JalnorexLine40.TabStop = False
        '
        'lblFhyo5_2Kingaku11x1
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku11x1.Appearance = Appearance27
        Me.lblFhyo5_2Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku11x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku11x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_2Kingaku11x1.Name = "lblFhyo5_2Kingaku11x1"
        Me.lblFhyo5_2Kingaku11x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku11x1.TabIndex = 51
        Me.lblFhyo5_2Kingaku11x1.Text = "第五種事業"
        '
        'lblFhyo5_2Kingaku11x2
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku11x2.Appearance = Appearance28
        Me.lblFhyo5_2Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku11x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku11x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_2Kingaku11x2.Name = "lblFhyo5_2Kingaku11x2"
        Me.lblFhyo5_2Kingaku11x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku11x2.TabIndex = 52
        Me.lblFhyo5_2Kingaku11x2.Text = "（サービス業等）"
        '
        'lblKomokuBango11
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKomokuBango11.Appearance = Appearance29
        Me.lblKomokuBango11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango11.Location = New System.Drawing.Point(158, 248)
        Me.lblKomokuBango11.Name = "lblKomokuBango11"
        Me.lblKomokuBango11.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango11.TabIndex = 53
        Me.lblKomokuBango11.Text = "⑪"
        '
        'lblFhyo5_2Kingaku10x1
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku10x1.Appearance = Appearance30
        Me.lblFhyo5_2Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku10x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku10x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_2Kingaku10x1.Name = "lblFhyo5_2Kingaku10x1"
        Me.lblFhyo5_2Kingaku10x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku10x1.TabIndex = 44
        Me.lblFhyo5_2Kingaku10x1.Text = "第四種事業"
        '
        'lblFhyo5_2Kingaku10x2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku10x2.Appearance = Appearance31
        Me.lblFhyo5_2Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku10x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku10x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_2Kingaku10x2.Name = "lblFhyo5_2Kingaku10x2"
        Me.lblFhyo5_2Kingaku10x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku10x2.TabIndex = 45
        Me.lblFhyo5_2Kingaku10x2.Text = "（その他）"
        '
        'lblKomokuBango10
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKomokuBango10.Appearance = Appearance32
        Me.lblKomokuBango10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango10.Location = New System.Drawing.Point(158, 207)
        Me.lblKomokuBango10.Name = "lblKomokuBango10"
        Me.lblKomokuBango10.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango10.TabIndex = 102
        Me.lblKomokuBango10.Text = "⑩"
        '
        'txtFhyo5_2Kingaku11D
        '
        Me.txtFhyo5_2Kingaku11D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11D.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku11D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku11D.Location = New System.Drawing.Point(622, 255)
        Me.txtFhyo5_2Kingaku11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku11D.Name = "txtFhyo5_2Kingaku11D"
        Me.txtFhyo5_2Kingaku11D.ReadOnly = True
        Me.txtFhyo5_2Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku11D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11D.TabIndex = 52
        Me.txtFhyo5_2Kingaku11D.TabStop = False
        Me.txtFhyo5_2Kingaku11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku11D.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(24, 247)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine39.TabIndex = 100
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo5_2Kingaku6C
        '
        Me.txtFhyo5_2Kingaku6C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFhyo5_2Kingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6C.Location = New System.Drawing.Point(475, 57)
        Me.txtFhyo5_2Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku6C.Name = "txtFhyo5_2Kingaku6C"
        Me.txtFhyo5_2Kingaku6C.ReadOnly = True
    End Sub

End Class
