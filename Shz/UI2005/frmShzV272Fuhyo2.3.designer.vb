Option Strict Off
Option Explicit On
Partial Class frmShzV272Fuhyo2
    Inherits frmShz8PerTreePageBase

    '注意: 以下の手順は Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo2Kingaku2.Location = New System.Drawing.Point(568, 47)
        Me.txtFhyo2Kingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku2.Name = "txtFhyo2Kingaku2"
        Me.txtFhyo2Kingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku2.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku2.TabIndex = 2
        Me.txtFhyo2Kingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku2.Value = Nothing
        '
        'txtKazeiUriageRate
        '
        Me.txtKazeiUriageRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiUriageRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.Location = New System.Drawing.Point(568, 281)
        Me.txtKazeiUriageRate.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtKazeiUriageRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.Name = "txtKazeiUriageRate"
        Me.txtKazeiUriageRate.ReadOnly = True
        Me.txtKazeiUriageRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageRate.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.TabIndex = 8
        Me.txtKazeiUriageRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageRate.Value = Nothing
        '
        'txtFhyo2Kingaku9
        '
        Me.txtFhyo2Kingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2Kingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku9.Location = New System.Drawing.Point(568, 359)
        Me.txtFhyo2Kingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku9.Name = "txtFhyo2Kingaku9"
        Me.txtFhyo2Kingaku9.ReadOnly = True
        Me.txtFhyo2Kingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku9.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku9.TabIndex = 10
        Me.txtFhyo2Kingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku9.Value = Nothing
        '
        'txtFhyo2Kingaku8
        '
        Me.txtFhyo2Kingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2Kingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku8.Location = New System.Drawing.Point(568, 320)
        Me.txtFhyo2Kingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku8.Name = "txtFhyo2Kingaku8"
        Me.txtFhyo2Kingaku8.ReadOnly = True
        Me.txtFhyo2Kingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku8.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku8.TabIndex = 9
        Me.txtFhyo2Kingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku8.Value = Nothing
        '
        'txtFhyo2Kingaku19
        '
        Me.txtFhyo2Kingaku19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku19.Location = New System.Drawing.Point(568, 748)
        Me.txtFhyo2Kingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku19.Name = "txtFhyo2Kingaku19"
        Me.txtFhyo2Kingaku19.ReadOnly = True
        Me.txtFhyo2Kingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku19.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku19.TabIndex = 20
        Me.txtFhyo2Kingaku19.TabStop = False
        Me.txtFhyo2Kingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku19.Value = Nothing
        '
        'txtFhyo2Kingaku18
        '
        Me.txtFhyo2Kingaku18.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku18.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku18.Location = New System.Drawing.Point(568, 709)
        Me.txtFhyo2Kingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku18.Name = "txtFhyo2Kingaku18"
        Me.txtFhyo2Kingaku18.ReadOnly = True
        Me.txtFhyo2Kingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku18.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku18.TabIndex = 19
        Me.txtFhyo2Kingaku18.TabStop = False
        Me.txtFhyo2Kingaku18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku18.Value = Nothing
        '
        'txtFhyo2Kingaku15
        '
        Me.txtFhyo2Kingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku15.Location = New System.Drawing.Point(568, 592)
        Me.txtFhyo2Kingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku15.Name = "txtFhyo2Kingaku15"
        Me.txtFhyo2Kingaku15.ReadOnly = True
        Me.txtFhyo2Kingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku15.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku15.TabIndex = 16
        Me.txtFhyo2Kingaku15.TabStop = False
        Me.txtFhyo2Kingaku15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku15.Value = Nothing
        '
        'txtFhyo2Kingaku7
        '
        Me.txtFhyo2Kingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku7.Location = New System.Drawing.Point(568, 241)
        Me.txtFhyo2Kingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku7.Name = "txtFhyo2Kingaku7"
        Me.txtFhyo2Kingaku7.ReadOnly = True
        Me.txtFhyo2Kingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku7.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku7.TabIndex = 7
        Me.txtFhyo2Kingaku7.TabStop = False
        Me.txtFhyo2Kingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku7.Value = Nothing
        '
        'txtFhyo2Kingaku5
        '
        Me.txtFhyo2Kingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku5.Location = New System.Drawing.Point(568, 164)
        Me.txtFhyo2Kingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku5.Name = "txtFhyo2Kingaku5"
        Me.txtFhyo2Kingaku5.ReadOnly = True
        Me.txtFhyo2Kingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku5.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku5.TabIndex = 5
        Me.txtFhyo2Kingaku5.TabStop = False
        Me.txtFhyo2Kingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku5.Value = Nothing
        '
        'txtFhyo2Kingaku4
        '
        Me.txtFhyo2Kingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo2Kingaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2Kingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku4.Location = New System.Drawing.Point(568, 125)
        Me.txtFhyo2Kingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku4.Name = "txtFhyo2Kingaku4"
        Me.txtFhyo2Kingaku4.ReadOnly = True
        Me.txtFhyo2Kingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku4.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku4.TabIndex = 4
        Me.txtFhyo2Kingaku4.TabStop = False
        Me.txtFhyo2Kingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku4.Value = Nothing
        '
        'lblFhyo2Kingaku242
        '
        Me.lblFhyo2Kingaku242.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2Kingaku242.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2Kingaku242.IsEllipse = True
        Me.lblFhyo2Kingaku242.Location = New System.Drawing.Point(538, 948)
        Me.lblFhyo2Kingaku242.Name = "lblFhyo2Kingaku242"
        Me.lblFhyo2Kingaku242.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo2Kingaku242.TabIndex = 120
        Me.lblFhyo2Kingaku242.TabStop = False
        Me.lblFhyo2Kingaku242.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2Kingaku24No
        '
        Appearance161.BorderColor = System.Drawing.Color.Black
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku24No.Appearance = Appearance161
        Me.lblFhyo2Kingaku24No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku24No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku24No.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku24No.Location = New System.Drawing.Point(529, 935)
        Me.lblFhyo2Kingaku24No.Name = "lblFhyo2Kingaku24No"
        Me.lblFhyo2Kingaku24No.Size = New System.Drawing.Size(32, 39)
        Me.lblFhyo2Kingaku24No.TabIndex = 116
        Me.lblFhyo2Kingaku24No.Text = "24"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine31.Location = New System.Drawing.Point(560, 935)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine31.TabIndex = 115
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine30.Location = New System.Drawing.Point(560, 896)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine30.TabIndex = 113
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine29.Location = New System.Drawing.Point(560, 857)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine29.TabIndex = 111
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine28.Location = New System.Drawing.Point(560, 818)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine28.TabIndex = 109
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine27.Location = New System.Drawing.Point(560, 779)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine27.TabIndex = 107
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 857)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(41, 79)
        Me.JalnorexLine26.TabIndex = 105
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 779)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(41, 79)
        Me.JalnorexLine25.TabIndex = 102
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine23.Location = New System.Drawing.Point(560, 740)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine23.TabIndex = 97
        Me.JalnorexLine23.TabStop = False
        '
        'lblFhyo2Kingaku18No
        '
        Appearance162.BorderColor = System.Drawing.Color.Black
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku18No.Appearance = Appearance162
        Me.lblFhyo2Kingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku18No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku18No.Location = New System.Drawing.Point(529, 701)
        Me.lblFhyo2Kingaku18No.Name = "lblFhyo2Kingaku18No"
        Me.lblFhyo2Kingaku18No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku18No.TabIndex = 96
        Me.lblFhyo2Kingaku18No.Text = "⑱"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine22.Location = New System.Drawing.Point(560, 701)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine22.TabIndex = 95
        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo2Kingaku17No
        '
        Appearance163.BorderColor = System.Drawing.Color.Black
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku17No.Appearance = Appearance163
        Me.lblFhyo2Kingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku17No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku17No.Location = New System.Drawing.Point(529, 662)
        Me.lblFhyo2Kingaku17No.Name = "lblFhyo2Kingaku17No"
        Me.lblFhyo2Kingaku17No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku17No.TabIndex = 94
        Me.lblFhyo2Kingaku17No.Text = "⑰"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine21.Location = New System.Drawing.Point(560, 662)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine21.TabIndex = 93
        Me.JalnorexLine21.TabStop = False
        '
        'lblFhyo2Kingaku16No
        '
        Appearance164.BorderColor = System.Drawing.Color.Black
        Appearance164.TextHAlignAsString = "Center"
        Appearance164.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku16No.Appearance = Appearance164
        Me.lblFhyo2Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku16No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku16No.Location = New System.Drawing.Point(529, 623)
        Me.lblFhyo2Kingaku16No.Name = "lblFhyo2Kingaku16No"
        Me.lblFhyo2Kingaku16No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku16No.TabIndex = 92
        Me.lblFhyo2Kingaku16No.Text = "⑯"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine20.Location = New System.Drawing.Point(560, 623)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine20.TabIndex = 91
        Me.JalnorexLine20.TabStop = False
        '
        'lblFhyo2Kingaku15No
        '
        Appearance165.BorderColor = System.Drawing.Color.Black
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku15No.Appearance = Appearance165
        Me.lblFhyo2Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku15No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku15No.Location = New System.Drawing.Point(529, 584)
        Me.lblFhyo2Kingaku15No.Name = "lblFhyo2Kingaku15No"
        Me.lblFhyo2Kingaku15No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku15No.TabIndex = 86
        Me.lblFhyo2Kingaku15No.Text = "⑮"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine18.Location = New System.Drawing.Point(560, 584)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine18.TabIndex = 85
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopAndBottom Or Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftAndRigth
        Me.JalnorexLine17.Location = New System.Drawing.Point(560, 468)

    End Sub
End Class
